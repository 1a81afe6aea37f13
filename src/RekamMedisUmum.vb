''' <summary>
''' Holds one record's values in auto-implemented properties with no logic or checks; berat_badan,
''' tinggi_badan and tekanan_darah are strings, while tgl_rm and tgl_reg are Date.
''' </summary>
Public Class RekamMedisUmum
    Property kd_rm As String
    Property tgl_rm As Date
    Property anamnesis As String
    Property diagnosa As String
    Property berat_badan As String
    Property tinggi_badan As String
    Property tekanan_darah As String
    Property kd_reg As String
    Property tgl_reg As Date
    Property nm_psn As String
    Property nm_poli As String
    Property nm_dok As String
    Property detail As String
    Property kd_tindakan As String
    Property jenis_psn As String
End Class
