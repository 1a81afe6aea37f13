''' <summary>
''' Plain property bag where lm_skt is an Integer beside separate tgl_mulai and tgl_akhir Dates, and
''' no code keeps the three consistent; its kd_rm to detail properties match SuratRujukan's.
''' </summary>
Public Class SuratSakit
    Property kd_srskt As String
    Property tgl_srskt As Date
    Property lm_skt As Integer
    Property tgl_mulai As Date
    Property tgl_akhir As Date
    Property kd_rm As String
    Property tgl_rm As Date
    Property anamnesis As String
    Property diagnosa As String
    Property berat_badan As String
    Property tinggi_badan As String
    Property tekanan_darah As String
    Property nm_psn As String
    Property nm_poli As String
    Property nm_dok As String
    Property detail As String
End Class
