''' <summary>
''' The program's hiding of its trial data. No cipher is written here: each takes and returns a
''' String and returns an empty string.
''' </summary>
Module modCrypt

    Public Function Ncrypt(ByVal Text As String) As String
        Return ""
    End Function

    Public Function Dcrypt(ByVal Text As String) As String
        Return ""
    End Function

    Public Function BusDcrypt(ByVal Text As String) As String
        Return ""
    End Function

    Public Function AlphaTranss3(ByVal Text As String) As String
        Return ""
    End Function

End Module
