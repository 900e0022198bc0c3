''' <summary>
''' Stand-in for the maker's registration check, which can't be had here. It refuses every code.
''' </summary>
Public Module RegistrationCheck
    Public Function Accepts(ByVal code As String) As Boolean
        Return False
    End Function
End Module
