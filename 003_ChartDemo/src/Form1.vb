' Clicking Button1 runs the SQL typed in TextBox1 against Firma.mdb and charts the rows it
' returns.
Imports SoftwareFX.ChartFX.Lite

Imports System.Data
Imports System.Data.OleDb

Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles Button1.Click

        ' These are set before binding, so the query's first column is read as text and the next
        ' two as numbers.
        Chart1.DataType(0) = DataType.String
        Chart1.DataType(1) = DataType.Number
        Chart1.DataType(2) = DataType.Number

        Try

            Dim cnn As OleDbConnection
            Dim da As OleDbDataAdapter
            Dim dt As DataTable

            cnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Firma.mdb")
            da = New OleDbDataAdapter(TextBox1.Text, cnn)
            dt = New DataTable()
            ' Fill opens the closed connection and closes it again itself.
            da.Fill(dt)

            Chart1.DataSource = dt


        Catch ex As Exception
            ' If the query or connection fails, only the message is shown and the chart keeps its
            ' data.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
