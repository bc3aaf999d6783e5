''' <summary>
''' Applies a color theme to a Windows Forms form by sampling fixed pixel positions of a skin PNG
''' from the Skin folder under App_Path. Skin_Form loads the image into a Bitmap and first lets
''' SubControls walk the control tree, styling labels, text boxes, buttons, grids and containers by
''' type. It then styles named panels and menus, so those later settings replace what the generic
''' walk gave the same controls. Get_Color is the single sampling point, and every color it returns
''' is an opaque RGB copy of one pixel. After loading, runtime errors are ignored, so missing named
''' controls are skipped instead of aborting the whole skin.
''' </summary>
Public Class cSkinForm

    ''' <summary>
    ''' varModelo picks Skin\tela-&lt;varModelo&gt;.png; for example "azul" gives tela-azul.png, and
    ''' an empty string falls back to tela-default.png. If the chosen file is not found, the form
    ''' keeps its current colors. The method never assigns a different form to varForm.
    ''' </summary>
    Public Shared Sub Skin_Form(ByRef varForm As Form, ByVal varModelo As String)
        Dim varSkin As String = App_Path() + "\Skin\tela-default.png"
        If varModelo <> "" Then
            varSkin = App_Path() + "\Skin\tela-" + varModelo + ".png"
        End If
        If Not cFile.Exists(varSkin) Then Exit Sub
        ' Copying into a new Bitmap and disposing the loaded Image frees the file handle that
        ' Image.FromFile keeps open, so the skin file is not left locked while the form runs.
        Dim varImgSkin As Image = Image.FromFile(varSkin)
        Dim varBmpSkin As Bitmap = New Bitmap(varImgSkin)
        varImgSkin.Dispose()

        ' From here on, a runtime error such as a missing named control, a failed cast or a pixel
        ' outside the image is skipped, and execution resumes at the next statement. Errors while
        ' loading the image above still reach the caller.
        On Error Resume Next
        ' Runs first so the named-control assignments below take precedence. If an error is raised
        ' anywhere inside the walk, the rest of the walk is abandoned and execution resumes after
        ' this call.
        SubControls(varBmpSkin, varForm)

        ' Pixel (30,5) is also reused for checkbox text, grid header text and untitled button
        ' icons, so editing it in the skin recolors all of them.
        varForm.Controls("pnlTitulo").BackColor = Get_Color(varBmpSkin, 30, 5)
        varForm.Controls("pnlTitulo").Controls("lblTitulo").ForeColor = Get_Color(varBmpSkin, 22, 20)
        varForm.Controls("pnlTitulo").Controls("lblTitulo").BackColor = Get_Color(varBmpSkin, 32, 20)

        ' Both left-menu heading buttons take icon and text color from pixel (12,60), the same
        ' pixel SubControls uses for buttons left at the default cursor.
        With CType(varForm.Controls("pnlMenuL").Controls("btnTitMenuL"), FontAwesome.Sharp.IconButton)
            .IconColor = Get_Color(varBmpSkin, 12, 60)
            .ForeColor = Get_Color(varBmpSkin, 12, 60)
        End With
        With CType(varForm.Controls("pnlMenuL").Controls("btnTitMenuH"), FontAwesome.Sharp.IconButton)
            .IconColor = Get_Color(varBmpSkin, 12, 60)
            .ForeColor = Get_Color(varBmpSkin, 12, 60)
        End With
        Dim vg As Integer
        For vg = 0 To varForm.Controls("pnlMenuL").Controls.Count - 1
            ' Custom menu buttons directly inside pnlMenuL get text, border, hover, pressed and
            ' checked colors; hover and both checked states share pixel (26,94).
            If TypeOf varForm.Controls("pnlMenuL").Controls(vg) Is PN_BtnFA Then
                With CType(varForm.Controls("pnlMenuL").Controls(vg), PN_BtnFA)
                    .ForeColor = Get_Color(varBmpSkin, 22, 90)
                    .FlatAppearance.MouseOverBackColor = Get_Color(varBmpSkin, 26, 94)
                    .FlatAppearance.BorderColor = Get_Color(varBmpSkin, 20, 45)
                    .FlatAppearance.MouseDownBackColor = Get_Color(varBmpSkin, 32, 88)
                    .PN_ColorChecked = Get_Color(varBmpSkin, 26, 94)
                    .PN_ColorCheckedHover = Get_Color(varBmpSkin, 26, 94)
                End With
            End If
            If TypeOf varForm.Controls("pnlMenuL").Controls(vg) Is Panel Then
                varForm.Controls("pnlMenuL").Controls(vg).BackColor = Get_Color(varBmpSkin, 20, 45)
                If varForm.Controls("pnlMenuL").Controls(vg).Name = "pnlLinhaTitulo" Then
                    With CType(varForm.Controls("pnlMenuL").Controls(vg), Panel)
                        ' Each channel is averaged with two whites, which moves the color two
                        ' thirds of the way toward white; a back color with R=30 gives
                        ' (30+255+255)/3 = 180.
                        Dim varR As Double = (.BackColor.R + 255 + 255) / 3
                        Dim varG As Double = (.BackColor.G + 255 + 255) / 3
                        Dim varB As Double = (.BackColor.B + 255 + 255) / 3
                        .BackColor = Color.FromArgb(varR, varG, varB)
                        .Visible = False
                    End With
                End If
            End If
        Next

        ' pnlBody uses pixel (55,50), the same one SubControls gives every Panel and TabPage.
        varForm.Controls("pnlBody").BackColor = Get_Color(varBmpSkin, 55, 50)

        ' Only forms whose name contains "principal", in any letter case, get the top menu in
        ' pnlTitulo and the fixed left menu in pnlBorda styled.
        If varForm.Name.ToLower.Contains("principal") Then
            Dim vg2 As Integer
            For vg2 = 0 To varForm.Controls("pnlTitulo").Controls("pnlMenuSup").Controls.Count - 1
                If TypeOf varForm.Controls("pnlTitulo").Controls("pnlMenuSup").Controls(vg2) Is PN_BtnFA Then
                    Dim vBtn As PN_BtnFA = CType(varForm.Controls("pnlTitulo").Controls("pnlMenuSup").Controls(vg2), PN_BtnFA)
                    With vBtn
                        .ForeColor = Get_Color(varBmpSkin, 84, 24)
                        .FlatAppearance.MouseOverBackColor = Get_Color(varBmpSkin, 95, 26)
                        .FlatAppearance.BorderColor = Get_Color(varBmpSkin, 62, 12)
                        .FlatAppearance.MouseDownBackColor = Get_Color(varBmpSkin, 95, 32)
                        .PN_ColorChecked = Get_Color(varBmpSkin, 95, 32)
                        .PN_ColorCheckedHover = Get_Color(varBmpSkin, 95, 32)
                        ' The border backing takes the title bar color, so the top menu buttons
                        ' blend with the bar they sit in.
                        .PN_BorderBackColor = Get_Color(varBmpSkin, 30, 5)
                        .IconColor = Get_Color(varBmpSkin, 72, 24)
                        .BackColor = Get_Color(varBmpSkin, 62, 16)
                    End With
                End If
            Next
            Dim vg3 As Integer
            ' Icon buttons in the fixed left menu sample their own band of the skin, rows 102 to
            ' 124.
            For vg3 = 0 To varForm.Controls("pnlBorda").Controls("pnlMenuLFixo").Controls.Count - 1
                If TypeOf varForm.Controls("pnlBorda").Controls("pnlMenuLFixo").Controls(vg3) Is FontAwesome.Sharp.IconButton Then
                    Dim vBtn As FontAwesome.Sharp.IconButton = CType(varForm.Controls("pnlBorda").Controls("pnlMenuLFixo").Controls(vg3), FontAwesome.Sharp.IconButton)
                    With vBtn
                        .ForeColor = Get_Color(varBmpSkin, 24, 114)
                        .FlatAppearance.MouseOverBackColor = Get_Color(varBmpSkin, 38, 118)
                        .FlatAppearance.BorderColor = Get_Color(varBmpSkin, 2, 102)
                        .FlatAppearance.MouseDownBackColor = Get_Color(varBmpSkin, 38, 124)
                        .IconColor = Get_Color(varBmpSkin, 12, 114)
                        .BackColor = Get_Color(varBmpSkin, 40, 110)
                    End With
                End If
            Next

        End If

        ' Runs last, so pnlMenuL and the form itself end at pixel (20,45) whatever earlier steps
        ' set. The form is recolored only when pnlMenuL exists.
        If Not IsNothing(varForm.Controls("pnlMenuL")) Then
            varForm.Controls("pnlMenuL").BackColor = Get_Color(varBmpSkin, 20, 45)
            varForm.BackColor = Get_Color(varBmpSkin, 20, 45)
        End If
        varBmpSkin.Dispose()


    End Sub

    ''' <summary>
    ''' Reads the pixel at (X,Y) and rebuilds it from red, green and blue only, so the result is
    ''' always fully opaque even where the skin pixel is transparent. X and Y must lie inside the
    ''' image, otherwise GetPixel throws.
    ''' </summary>
    Private Shared Function Get_Color(ByVal varImg As Bitmap, ByVal X As Integer, ByVal Y As Integer) As Color
        Dim varCorR As Integer = varImg.GetPixel(X, Y).R
        Dim varCorG As Integer = varImg.GetPixel(X, Y).G
        Dim varCorB As Integer = varImg.GetPixel(X, Y).B

        Return Color.FromArgb(varCorR, varCorG, varCorB)

    End Function


    ''' <summary>
    ''' Styles each direct child of varControl by type and recurses into TabControls, Panels and
    ''' GroupBoxes, so nested controls at any depth are reached. A control that matches several type
    ''' checks gets each one in order.
    ''' </summary>
    Private Shared Sub SubControls(ByVal b As Bitmap, ByVal varControl As Control)

        Dim vControl As Control
        For vg = 0 To varControl.Controls.Count - 1
            vControl = varControl.Controls(vg)

            ' TabPage derives from Panel, so a tab page also passes through the Panel branch
            ' below, which recurses into its contents.
            If TypeOf vControl Is TabPage Then
                Dim vTab As TabPage = vControl
                vTab.BackColor = Get_Color(b, 55, 50)
            End If

            ' Label color depends on the first character of its name and on a transparent back
            ' color. "L" labels change only when transparent. "l" labels take (62,90) when
            ' transparent, otherwise fore (82,90) and back (94,90).
            If TypeOf vControl Is Label Then
                Dim vLabel As Label = vControl
                If vLabel.BackColor = Color.Transparent And cFormat.Left(vLabel.Name, 1) = "L" Then
                    vLabel.ForeColor = Get_Color(b, 62, 70)
                End If
                If cFormat.Left(vLabel.Name, 1) = "l" Then
                    If vLabel.BackColor = Color.Transparent Then
                        vLabel.ForeColor = Get_Color(b, 62, 90)
                    Else
                        vLabel.ForeColor = Get_Color(b, 82, 90)
                        vLabel.BackColor = Get_Color(b, 94, 90)
                    End If
                End If
            End If

            If TypeOf vControl Is PN_Text Then
                Dim vTxt As PN_Text = vControl
                vTxt.ForeColor = Get_Color(b, 62, 90)
                vTxt.PN_BackColorText = Get_Color(b, 72, 90)
                vTxt.PN_BorderColorOn = Get_Color(b, 78, 90)
            End If

            If TypeOf vControl Is CheckBox Then
                Dim vCHB As CheckBox = vControl
                vCHB.ForeColor = Get_Color(b, 30, 5)
            End If

            If TypeOf vControl Is FontAwesome.Sharp.IconButton Then
                Dim vbtn As FontAwesome.Sharp.IconButton = vControl
                ' The cursor marks the role. Buttons left at the default cursor get hover and
                ' pressed colors equal to their own back color, so they show no feedback. Other
                ' buttons get the menu palette.
                If vbtn.Cursor = Cursors.Default Then
                    vbtn.IconColor = Get_Color(b, 12, 60)
                    vbtn.ForeColor = Get_Color(b, 12, 60)
                    vbtn.FlatAppearance.MouseOverBackColor = vbtn.BackColor
                    vbtn.FlatAppearance.MouseDownBackColor = vbtn.BackColor
                Else
                    vbtn.ForeColor = Get_Color(b, 22, 90)
                    vbtn.FlatAppearance.MouseOverBackColor = Get_Color(b, 26, 94)
                    vbtn.FlatAppearance.BorderColor = Get_Color(b, 20, 45)
                    vbtn.FlatAppearance.MouseDownBackColor = Get_Color(b, 32, 88)
                End If

            End If

            If TypeOf vControl Is PN_BtnFA Then
                ' Custom buttons directly inside pnlTitulo are skipped here; Skin_Form styles its
                ' top menu separately.
                If vControl.Parent.Name <> "pnlTitulo" Then
                    Dim vBTNFA As PN_BtnFA = vControl
                    If vControl.Text = "" Then
                        vBTNFA.IconColor = Get_Color(b, 30, 5)
                    End If
                    ' A non-empty PN_Style loads Skin\btn-<style>.png, for example "verde" gives
                    ' btn-verde.png, and samples border, text, icon, normal, hover and pressed
                    ' colors from it. If that file is missing, only the hand cursor is applied.
                    If vBTNFA.PN_Style <> "" Then
                        vBTNFA.Cursor = Cursors.Hand
                        Dim varSkin As String = App_Path() + "\Skin\btn-" + vBTNFA.PN_Style + ".png"
                        If cFile.Exists(varSkin) Then
                            Dim varImgBtn As Image = Image.FromFile(varSkin)
                            Dim varBmp As Bitmap = New Bitmap(varImgBtn)
                            varImgBtn.Dispose()

                            ' Matches the parent's current back color so the button's border area
                            ' blends with its container.
                            vBTNFA.PN_BorderBackColor = vBTNFA.Parent.BackColor

                            vBTNFA.FlatAppearance.BorderColor = Get_Color(varBmp, 2, 2)

                            vBTNFA.ForeColor = Get_Color(varBmp, 22, 14)
                            vBTNFA.IconColor = Get_Color(varBmp, 12, 14)

                            vBTNFA.BackColor = Get_Color(varBmp, 40, 12)
                            vBTNFA.FlatAppearance.MouseOverBackColor = Get_Color(varBmp, 40, 16)
                            vBTNFA.FlatAppearance.MouseDownBackColor = Get_Color(varBmp, 40, 22)
                            varBmp.Dispose()
                        End If
                    End If

                    Dim varIco As String = App_Path() + "/skin/ico-" + vBTNFA.IconChar.ToString + ".png"
                    If cFile.Exists(varIco) Then
                    End If
                End If
            End If

            If TypeOf vControl Is DataGridView Then
                With CType(vControl, DataGridView)
                    .ColumnHeadersDefaultCellStyle.ForeColor = Get_Color(b, 30, 5)
                    ' Uses the same two-thirds-toward-white blend as pnlLinhaTitulo, applied to
                    ' the header text color to get a lighter grid line color.
                    Dim varR As Double = (.ColumnHeadersDefaultCellStyle.ForeColor.R + 255 + 255) / 3
                    Dim varG As Double = (.ColumnHeadersDefaultCellStyle.ForeColor.G + 255 + 255) / 3
                    Dim varB As Double = (.ColumnHeadersDefaultCellStyle.ForeColor.B + 255 + 255) / 3
                    .GridColor = Color.FromArgb(varR, varG, varB)
                End With
            End If

            If TypeOf vControl Is TabControl Then
                SubControls(b, vControl)
            End If
            If TypeOf vControl Is Panel Then

                vControl.BackColor = Get_Color(b, 55, 50)
                SubControls(b, vControl)
            End If
            If TypeOf vControl Is GroupBox Then
                SubControls(b, vControl)
            End If


        Next


    End Sub



End Class
