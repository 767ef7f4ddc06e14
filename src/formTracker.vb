'keeps the program's open forms
Module formTracker
    Public frmhome As home
End Module
