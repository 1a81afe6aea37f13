''' <summary>
''' Plain data holder of five string properties that takes any assigned values without checking
''' them.
''' </summary>
Public Class User
    Public Property kd_user As String
    Public Property nama As String
    Public Property username As String
    Public Property password As String
    Public Property level As String
End Class
