' Stand-in for the Visual Basic 6 compatibility library (Microsoft.VisualBasic.Compatibility): the key codes the code compares.
Namespace Microsoft.VisualBasic
    Public Enum KeyCodeConstants
        vbKeyTab = 9
        vbKeyReturn = 13
        vbKeyF2 = 113
        vbKeyF3 = 114
        vbKeyF10 = 121
        vbKeyF11 = 122
        vbKeyF12 = 123
    End Enum
End Namespace
