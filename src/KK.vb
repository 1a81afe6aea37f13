''' <summary>
''' Plain data holder for one KK record: string properties such as kd_kk and jenis_kk, plus two
''' DateTime values.
''' </summary>
Public Class KK
    Public Property kd_kk As String
    Public Property nm_kk As String
    Public Property alamat_kk As String
    Public Property pekerjaan_kk As String
    Public Property jk_kk As String
    Public Property notelp_kk As String
    Public Property tgl_lahir_kk As DateTime
    Public Property tgl_daftar_kk As DateTime
    Public Property jenis_kk As String

End Class
