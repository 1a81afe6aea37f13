''' <summary>
''' Plain data holder with fifteen auto-properties and no logic or checks; tgl_kw is a Date
''' (defaulting to Date.MinValue) and total_bayar a Decimal (defaulting to 0), while tgl_reg and
''' tarif are strings that must be parsed before date or arithmetic use.
''' </summary>
Public Class Kwitansi
    Public Property kd_kw As String
    Public Property tgl_kw As Date
    Public Property total_bayar As Decimal
    Public Property detail As String
    Public Property kd_rm As String
    Public Property kd_reg As String
    Public Property tgl_reg As String
    Public Property nm_psn As String
    Public Property nm_poli As String
    Public Property nm_dok As String
    Public Property status As String
    Public Property kd_uraian As String
    Public Property uraian As String
    Public Property tarif As String
    Public Property jenis_psn As String
End Class
