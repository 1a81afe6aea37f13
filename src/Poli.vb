''' <summary>
''' Holds two string auto-properties, kd_poli and nm_poli, with no logic.
''' </summary>
Public Class Poli
    Public Property kd_poli As String
    Public Property nm_poli As String
End Class
