''' <summary>
''' Data holder for one DetailObat row: codes, batch number, two DateTime values and jml_masuk.
''' </summary>
Public Class DetailObat
    Public Property id_detail_obat As Integer
    Public Property kd_obat As String
    Public Property nm_obat As String
    Public Property no_batch As String
    Public Property exp_date As DateTime
    Public Property tgl_masuk As DateTime
    Public Property jml_masuk As Integer

End Class
