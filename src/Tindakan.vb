''' <summary>
''' Plain data holder whose tarif is a Decimal, which defaults to zero when unset.
''' </summary>
Public Class Tindakan
    Public Property kd_tindakan As String
    Public Property nm_tindakan As String
    Public Property tarif As Decimal
End Class
