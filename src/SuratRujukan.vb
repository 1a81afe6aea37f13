''' <summary>
''' Plain property bag with five rjkn properties (tgl_rjkn a Date) followed by the same-named kd_rm
''' to detail properties of RekamMedisUmum, without kd_reg, tgl_reg, kd_tindakan or jenis_psn.
''' </summary>
Public Class SuratRujukan
    Property kd_rjkn As String
    Property tgl_rjkn As Date
    Property alamat_rjkn As String
    Property poli_rjkn As String
    Property rs_rjkn As String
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
