''' <summary>
''' Holds the two passwords Form3 stores, as untyped Object fields starting empty.
''' </summary>
Module Module1

    Public mOwnerPass = ""
    Public mUserPass = ""

End Module
