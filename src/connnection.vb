' Base class that builds a SqlConnection from a named configured connection string and runs SQL
' statements that return no rows, reporting the outcome as a Boolean.
Imports System.Data.SqlClient
Imports System.Configuration

Public MustInherit Class connnection
    Public cnn As SqlConnection
    Dim cmd As SqlCommand
    Dim cnnString As String = ConfigurationManager.ConnectionStrings("PUSKESMAS.My.MySettings.puskesmasConnectionString").ConnectionString

    Public Sub New()
        cnn = New SqlConnection(cnnString)
    End Sub

    Public Function nonQuery(ByVal sql) As Boolean
        Try
            cnn.Open()
            cmd = New SqlCommand(sql, cnn)
            cmd.ExecuteNonQuery()
            cnn.Close()
            Return True
        Catch ex As Exception
            cnn.Close()
            Return False
        End Try
    End Function

End Class
