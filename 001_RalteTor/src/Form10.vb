Imports System.IO
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Environment
Imports System.Reflection


Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused by dbFieldExists for each parameter it builds, so after a call it holds the last one
    ''' added.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public sAppPath As String
    Public dbfile As String
    ''' <summary>
    ''' Must exist and be closed before dbFieldExists runs, because that method opens it itself.
    ''' </summary>
    Public con As DbConnection
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox

    Private Sub ProtokollKopierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ProtokollKopierenToolStripMenuItem.Click
        Clipboard.Clear()
        Clipboard.SetText(TextBox1.Text)
        If pw.debug Then
            Call log("F10#1894:: Updatelog in Zwischenablage kopiert")
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form11.Show()
        If pw.debug Then
            Call log("F10#1901:: auf  Button ->Datensicherung ausführen<- geklickt")
        End If
    End Sub

    ''' <summary>
    ''' Counts matching columns in the schema view; since the column test uses LIKE, wildcards in
    ''' FieldName match by pattern, e.g. "Ort%" is true if a column "Ortsname" exists.
    ''' </summary>
    Function dbFieldExists(ByVal TableName As String, ByVal FieldName As String) As Boolean

        sAppPath = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & "db.sdf"
        ' Lets Finally close only a connection that this call opened.
        Dim opened As Boolean = False
        Try
            con.Open()
            opened = True
            cmd.CommandText = "Select Count(COLUMN_NAME) FROM Information_Schema.Columns WHERE TABLE_NAME= @TableName AND Column_Name LIKE @FieldName "
            ' Drops parameters left on the shared cmd by earlier uses, which would otherwise
            ' duplicate the names.
            cmd.Parameters.Clear()
            parameters = cmd.CreateParameter()
            parameters.ParameterName = "@TableName"
            parameters.Value = TableName
            cmd.Parameters.Add(parameters)
            parameters = cmd.CreateParameter()
            parameters.ParameterName = "@FieldName"
            parameters.Value = FieldName
            cmd.Parameters.Add(parameters)

            Dim obj As Object
            obj = cmd.ExecuteScalar()
            ' A null result gives False; a count of 2 gives True.
            If Not obj Is Nothing Then
                Return Convert.ToInt32(obj) > 0
            End If
            Return False
        Catch ex As Exception
            Return False
        Finally
            If opened Then con.Close()
        End Try

    End Function

End Class
