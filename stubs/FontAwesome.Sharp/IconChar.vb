' Stand-in for the FontAwesome.Sharp library, written for this project (SolviVo).
' The icon names the program uses, and no others. The values are this file's own numbering, not
' the code points of any icon font; the designer files that cast a number to IconChar get a value
' with no name, which IconButton draws with its plain mark. There is deliberately no member named
' ToString, so IconChar.ToString binds to the enum's own ToString.

Namespace FontAwesome.Sharp

    Public Enum IconChar
        None = 0
        ArrowCircleLeft = 1
        ArrowCircleRight = 2
        ArrowLeft = 3
        ArrowRotateLeft = 4
        ArrowsRotate = 5
        Backward = 6
        BalanceScale = 7
        Ban = 8
        Bars = 9
        BatteryQuarter = 10
        Bell = 11
        BirthdayCake = 12
        Boxes = 13
        BoxesStacked = 14
        Calculator = 15
        CalendarAlt = 16
        CalendarDay = 17
        CalendarDays = 18
        CaretDown = 19
        CartShopping = 20
        CashRegister = 21
        Certificate = 22
        ChartPie = 23
        Check = 24
        CheckCircle = 25
        CheckSquare = 26
        CircleArrowRight = 27
        CircleCheck = 28
        CircleMinus = 29
        CirclePlus = 30
        CircleXmark = 31
        Clone = 32
        Cogs = 33
        Coins = 34
        Columns = 35
        CreditCard = 36
        Edit = 37
        EllipsisH = 38
        EllipsisV = 39
        EllipsisVertical = 40
        ExchangeAlt = 41
        ExclamationTriangle = 42
        ExternalLinkAlt = 43
        FileAlt = 44
        FileExcel = 45
        FileInvoice = 46
        FileInvoiceDollar = 47
        FilePdf = 48
        FillDrip = 49
        Filter = 50
        Flag = 51
        Folder = 52
        FolderOpen = 53
        Gear = 54
        Gift = 55
        HandHoldingDollar = 56
        HandHoldingUsd = 57
        Home = 58
        HourglassHalf = 59
        IdBadge = 60
        Key = 61
        Laptop = 62
        LaptopCode = 63
        LaptopMedical = 64
        LevelUpAlt = 65
        List = 66
        ListAlt = 67
        MagnifyingGlass = 68
        Microchip = 69
        Minus = 70
        MinusCircle = 71
        MoneyBill = 72
        MoneyCheckAlt = 73
        MoneyCheckDollar = 74
        PenToSquare = 75
        Plus = 76
        PlusCircle = 77
        Print = 78
        Qrcode = 79
        Recycle = 80
        Refresh = 81
        Retweet = 82
        RightLeft = 83
        RightToBracket = 84
        Rotate = 85
        Search = 86
        SearchDollar = 87
        Shapes = 88
        Share = 89
        ShoppingCart = 90
        SignOutAlt = 91
        Sitemap = 92
        SortDown = 93
        SortUp = 94
        Spinner = 95
        SquareCheck = 96
        StepBackward = 97
        Store = 98
        Sync = 99
        SyncAlt = 100
        Tag = 101
        Tags = 102
        ThumbsDown = 103
        Times = 104
        TimesCircle = 105
        TrashAlt = 106
        TrashCan = 107
        Truck = 108
        Undo = 109
        UpRightFromSquare = 110
        Upload = 111
        UserCheck = 112
        UserLock = 113
        Whatsapp = 114
        WindowMaximize = 115
        WindowRestore = 116
        Wrench = 117
        Xmark = 118
    End Enum

    Public Enum FlipOrientation
        Normal = 0
        Horizontal = 1
        Vertical = 2
    End Enum

End Namespace
