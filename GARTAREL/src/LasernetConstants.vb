' The Windows virtual-key codes that the code compares by their names (VK_*), in the constants module
' that its imports name (Lasernet.LasernetConstants).
Namespace Global.Lasernet
    Module LasernetConstants
        Public Const VK_TAB As Short = 9, VK_RETURN As Short = 13, VK_F2 As Short = 113, VK_F3 As Short = 114
        Public Const VK_F10 As Short = 121, VK_F11 As Short = 122, VK_F12 As Short = 123
    End Module
End Namespace
