' The test project opens the program's forms and reads their controls, which the designer
' declares Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("SolviVo.Tests")>
