''' <summary>
''' Holds one Dokter record as settable properties, including kd_poli and nm_poli together, a
''' DateTime tgl_lahir_dok and a password string.
''' </summary>
Public Class Dokter
    Public Property kd_dok As String
    Public Property nm_dok As String
    Public Property alamat_dok As String
    Public Property jk_dok As String
    Public Property notelp_dok As String
    Public Property tgl_lahir_dok As DateTime
    Public Property kd_poli As String
    Public Property nm_poli As String
    Public Property password As String

End Class
