' Stand-in for VFPToolkit (Visual FoxPro functions for .NET): the date functions, and the SQL pass-through
' the program uses to browse a DBF table, reading the table itself instead of through the vfpoledb provider.
Imports System.Data
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace VFPToolkit

    Public NotInheritable Class dates
        Public Shared Function Month(d As Date) As Integer
            Return d.Month
        End Function
        Public Shared Function Year(d As Date) As Integer
            Return d.Year
        End Function
    End Class

    Public NotInheritable Class vfpData
        Private Shared current As DataView, source As String

        ' OLE DB connections cannot be made under Mono: the connection string is kept for the next
        ' query, and no connection object is given back.
        Public Shared Function SqlConnect(connectionString As String) As OleDbConnection
            source = Regex.Match(connectionString, "Data Source\s*=\s*'?([^';]+)'?", RegexOptions.IgnoreCase).Groups(1).Value
            Return Nothing
        End Function

        ' Runs "SELECT * FROM table" on the DBF in the folder of the last connection's Data Source.
        Public Shared Function SqlExecute(connection As OleDbConnection, sql As String, cursorName As String) As DataView
            Dim m = Regex.Match(sql, "^\s*select\s+\*\s+from\s+(\w+)\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("SqlExecute: só ""Select * from tabela"" é suportado: " & sql)
            Dim dir = If(source.ToLowerInvariant().EndsWith(".dbf"), source.Substring(0, source.LastIndexOfAny({"\"c, "/"c}) + 1), source.TrimEnd("\"c, "/"c) & "\")
            Return New DataView(DbfFile.Read(dir & m.Groups(1).Value & ".dbf", cursorName))
        End Function

        Public Shared Sub SqlDisConnect(connection As OleDbConnection)
        End Sub

        Public Shared Sub [Select](view As DataView)
            current = view
        End Sub

        Public Shared Sub Browse()
            If current Is Nothing Then Return
            Using f As New Form With {.Text = current.Table.TableName, .Width = 800, .Height = 500}
                f.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .DataSource = current})
                f.ShowDialog()
            End Using
        End Sub
    End Class

End Namespace
