''' <summary>
''' Twelve auto-properties with no logic or validation; tgl_lahir_psn and tgl_daftar_psn are Dates
''' that default to Date.MinValue when unset, and the other ten are strings that default to Nothing.
''' </summary>
Public Class Pasien
    Public Property kd_psn As String
    Public Property nm_psn As String
    Public Property alamat_psn As String
    Public Property pekerjaan_psn As String
    Public Property jk_psn As String
    Public Property notelp_psn As String
    Public Property tgl_lahir_psn As Date
    Public Property tgl_daftar_psn As Date
    Public Property jenis_psn As String
    Public Property status_kel_psn As String
    Public Property kd_kk As String
    Public Property nm_kk As String

End Class
