' Holds one record's values as read/write auto-properties with no logic, validation or database
' code of its own, so whatever code fills and reads it decides their meaning and format. Every
' property is a String except six DateTime ones: tgl_rm, tgl_periksa, tgl_hpht,
' taksiran_persalinan, tgl_persalinan and tgl_reg.
Imports System.Data.SqlClient
Public Class RekamMedisBumil
    Public Property kd_rm As String
    ''' <summary>
    ''' DateTime is a value type, so a date never assigned reads as DateTime.MinValue rather than
    ''' Nothing, and readers cannot tell an unset date from a stored one without their own check.
    ''' </summary>
    Public Property tgl_rm As DateTime
    Public Property posyandu As String
    Public Property nm_kader As String
    Public Property nm_dukun As String
    Public Property jamkesmas As String
    Public Property gol_darah As String
    Public Property granida As String
    Public Property partis As String
    Public Property aborus As String
    Public Property hidup As String
    Public Property tgl_periksa As DateTime
    Public Property tgl_hpht As DateTime
    Public Property taksiran_persalinan As DateTime
    ''' <summary>
    ''' Measurement-like values such as bb_sblm_hamil, tb, bb and td are kept as text, so nothing
    ''' stops non-numeric input, and callers must parse them before any arithmetic.
    ''' </summary>
    Public Property bb_sblm_hamil As String
    Public Property tb As String
    Public Property buku_kia As String
    Public Property riwayat_komplikasi_kebidanan As String
    Public Property penyakit_kronis_alergi As String
    Public Property tgl_persalinan As DateTime
    Public Property penolong As String
    Public Property tempat As String
    Public Property pendamping As String
    Public Property transportasi As String
    Public Property pendonor As String
    Public Property cara_masuk As String
    Public Property usia_kelinis As String
    Public Property transfer_ke As String
    Public Property anamnesia As String
    Public Property bb As String
    Public Property td As String
    Public Property status_gizi As String
    Public Property tfu As String
    Public Property refleks_patella As String
    Public Property djj As String
    Public Property kepala_thd_pap As String
    Public Property tbj As String
    Public Property presentasi As String
    Public Property jumlah_janin As String
    Public Property status_imunisasi As String
    Public Property catat_dibuku_kia As String
    Public Property fe As String
    Public Property hb_dilakukan As String
    Public Property hb_hasil As String
    Public Property anemia As String
    Public Property pretein_urie As String
    Public Property gula_darah As String
    Public Property reduksi As String
    Public Property siphilis As String
    Public Property vct As String
    Public Property periksa_darah As String
    Public Property serologi As String
    Public Property arv As String
    Public Property therapi As String
    Public Property injeksi_tt As String
    ''' <summary>
    ''' From here the fields differ in kind from those above, and unset String properties stay
    ''' Nothing until assigned.
    ''' </summary>
    Public Property kd_reg As String
    Public Property tgl_reg As DateTime
    Public Property nm_psn As String
    Public Property nm_poli As String
    Public Property nm_dok As String
    Public Property detail As String
    Public Property kd_tindakan As String

End Class
