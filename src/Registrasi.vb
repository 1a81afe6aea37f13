''' <summary>
''' Plain data holder of fourteen string auto-properties with no logic; tgl_reg, tgl_lahir_kk and
''' tgl_lahir are strings here, unlike the Date-typed tgl_ properties in Pasien, so callers must
''' convert them before comparing or computing with them.
''' </summary>
Public Class Registrasi
    Public Property kd_reg As String
    Public Property tgl_reg As String
    Public Property kd_dok As String
    Public Property nm_dok As String
    Public Property kd_psn As String
    Public Property nm_psn As String
    Public Property kd_kk As String
    Public Property nm_kk As String
    Public Property kd_poli As String
    Public Property nm_poli As String
    Public Property tgl_lahir_kk As String
    Public Property tgl_lahir As String
    Public Property no_telpon As String
    Public Property alamat As String

End Class
