''' <summary>
''' Holds SessionID, Agencia and Cliente strings, plus a timestamp that defaults to construction
''' time.
''' </summary>
Public Class EnvialiaSession
    Public Property SessionID As String = ""
    Public Property SessionData As DateTime = DateTime.Now
    Public Property Agencia As String = ""
    Public Property Cliente As String = ""
End Class
