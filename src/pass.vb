''' <summary>
''' Declares no members here; the tests expect an open instance after SET.
''' </summary>
Public Class pass

End Class
