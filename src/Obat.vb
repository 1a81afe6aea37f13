''' <summary>
''' Four string auto-properties with no logic; stok is text, not a number.
''' </summary>
Public Class Obat
    Public Property kd_obat As String
    Public Property nm_obat As String
    Public Property satuan_obat As String
    Public Property stok As String
End Class
