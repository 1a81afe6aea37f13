''' <summary>
''' Holds one record as sixteen public auto-implemented properties, fourteen strings and two dates,
''' with no logic or validation, so it accepts whatever values callers assign. A string property
''' that is never set stays Nothing, and an unset Date stays at Date's default value of midnight, 1
''' January 0001.
''' </summary>
Public Class SuratSehat
    Public Property kd_srsht As String

    Public Property tgl_srsht As Date

    Public Property keperluan As String

    Public Property bb As String

    Public Property tb As String

    Public Property tensi As String

    Public Property kd_rm As String

    Public Property tgl_rm As Date

    Public Property anamnesis As String

    Public Property diagnosa As String

    Public Property berat_badan As String

    Public Property tinggi_badan As String

    Public Property tekanan_darah As String

    Public Property nm_psn As String

    Public Property nm_poli As String

    Public Property nm_dok As String

End Class
