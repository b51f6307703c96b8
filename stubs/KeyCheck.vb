' STAND-IN: the vendor's registration key check is not among the game's files and cannot be had.
' This stand-in makes no key and refuses every name and Key ID, so the copy stays unregistered.
Module mod_KeyCheck

    Public Function Key_ID_Is_Valid(ByVal Name As String, ByVal KeyID As String) As Boolean
        Return False
    End Function

End Module
