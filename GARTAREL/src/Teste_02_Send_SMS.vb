Imports System.Data.OleDb
Imports System.IO
Imports System.Net

Public Class Teste_02_Send_SMS

#Region "Declarations"

    Dim WithEvents serialPort As New System.IO.Ports.SerialPort
    Dim curImage As Image = Nothing
    Dim curFileName As String = Nothing


    Dim connectionString As String = _
        "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=C:\\NewMDB.mdb"

    Dim savedImageName As String = "C:\\ImageFromDb.BMP"


#End Region

#Region "Load Prog"
    Private Sub Teste_02_Send_SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sPhone.Text = "351900000000"
        sSMS.Text = "Olá, isto é um teste de envio de SMS pelo Dranovik"
    End Sub
#End Region

#Region "Browse Click "

    Private Sub btnBrowse_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim dlg As New OpenFileDialog()
        dlg.Filter = "All Bitmap files|*.bmp"
        Dim tempstr As String = dlg.Filter

        dlg.Title = "Open a Bitmap File"
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            curFileName = dlg.FileName
            sPhone.Text = curFileName

        End If
    End Sub
#End Region

#Region "Save Clck"

    Private Sub btnSave_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnSave.Click


        ' Check item selected
        If String.IsNullOrEmpty(curFileName) Then
            MessageBox.Show("Seleccione um bitmap com o browse")
            Exit Sub
        End If

        ' Open image file and read it into imageData
        Dim selImageStrm As New FileStream(curFileName, _
          FileMode.OpenOrCreate, FileAccess.Read)
        Dim imageData As Byte() = New Byte(CInt(selImageStrm.Length) - 1) {}
        selImageStrm.Read(imageData, 0, Convert.ToInt32(selImageStrm.Length))
        selImageStrm.Close()

        ' Build SELECT SQL string
        Dim sqlSelStr As String = "SELECT * FROM Produtos"

        ' Connect to db
        Dim connection As New OleDbConnection()
        connection.ConnectionString = connectionString
        Try

        ' Open connection
        If connection.State <> ConnectionState.Open Then
            connection.Open()

        End If

        ' Send SELECT command to database
        Dim sqlDa As New OleDbDataAdapter(sqlSelStr, connection)
        Dim sqlCb As New OleDbCommandBuilder(sqlDa)

        ' Fill and DataSet
        Dim imageDs As New DataSet("Produtos")
        sqlDa.MissingSchemaAction = MissingSchemaAction.AddWithKey
        sqlDa.Fill(imageDs, "Produtos")

        Dim Fot1 As String = "Modem ISDN USB Externo próprio para"
        Fot1 &= "Internet, Faxing, Telebanco, vídeoconferência"
        Fot1 &= "e Teletrabalho"

        ' Create new row and copy selected row into new row
        Dim newRow As DataRow = imageDs.Tables("Produtos").NewRow()
        newRow("Codigo") = "HD0123"
        newRow("Nome") = "Conceptronic ISDN Modem"
        newRow("Descr") = Fot1
        newRow("Preço1") = 50.0
        newRow("Preço2") = 59.5
        newRow("Foto") = imageData

        ' Add new row to DataSet and update database
        imageDs.Tables("Produtos").Rows.Add(newRow)
        sqlDa.Update(imageDs, "Produtos")

        Finally
            ' Close connection
            If connection IsNot Nothing Then
                If connection.State = ConnectionState.Open Then
                    connection.Close()
                End If
                connection.Dispose()
            End If
        End Try
        MessageBox.Show("Guardou Produto com Imagem")

        Dispose()
    End Sub
#End Region

#Region "Read Click"
    Private Sub btnRead_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnRead.Click

        ' Build SQL query string and create SqlCommand
        Dim sqlStr As String = "SELECT Foto FROM Produtos"

        ' Connect to db
        Dim connection As New OleDbConnection()
        connection.ConnectionString = connectionString

        ' Open connection
        If connection.State <> ConnectionState.Open Then
            connection.Open()
        End If

        ' Send SQL command to database
        Dim sqlCmd As New OleDbCommand(sqlStr, connection)

        'Create FileStream, byte sized buffer, DataReader, and BinaryWriter 
        'objects. The file will be saved to savedImageName

        Dim savedImage As FileStream = Nothing

        Dim buffSize As Integer = 300000
        Dim buff(buffSize - 1) As Byte

        Dim myDataReader As OleDbDataReader = _
            sqlCmd.ExecuteReader(System.Data.CommandBehavior.SequentialAccess)

        If Not myDataReader.Read() Then
            myDataReader.Close()
            connection.Close()
            connection.Dispose()
            Exit Sub
        End If

        ' Release the previously loaded image so the file can be rewritten
        If curImage IsNot Nothing Then
            curImage.Dispose()
            curImage = Nothing
        End If

        savedImage = New FileStream(savedImageName, _
            FileMode.Create, FileAccess.Write)

        Dim savedImageWriter As New BinaryWriter(savedImage)

        'Read image from database and save it to disk
        Dim startIndex As Long = 0
        Dim retval As Long = myDataReader.GetBytes(0, startIndex, buff, 0, buffSize)
        Do While retval > 0
            savedImageWriter.Write(buff, 0, CInt(retval))
            startIndex += retval
            retval = myDataReader.GetBytes(0, startIndex, buff, 0, buffSize)
        Loop
        savedImageWriter.Flush()
        savedImageWriter.Close()
        savedImage.Close()

        ' Close DataReader
        myDataReader.Close()

        ' Load image
        curImage = Image.FromFile(savedImageName)


        ' Close connection
        If connection.State = ConnectionState.Open Then
            connection.Close()
            connection.Dispose()
        End If

    End Sub
#End Region

#Region "SendSMS"

    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        Using objWC As WebClient = New WebClient()
        Dim strResult As String
        Dim webURL As String

        objWC.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR1.0.3705;)")

        ' The account (the settings SMS_USER, SMS_PASSWORD and SMS_API_ID, as PCFSYS_SMS) and the message go in
        ' the body of a POST over HTTPS, not in the address.
        Dim values As New Specialized.NameValueCollection()
        values.Add("user", Environment.GetEnvironmentVariable("SMS_USER"))
        values.Add("password", Environment.GetEnvironmentVariable("SMS_PASSWORD"))
        values.Add("api_id", Environment.GetEnvironmentVariable("SMS_API_ID"))
        values.Add("to", sPhone.Text)
        values.Add("text", sSMS.Text)

        webURL = "https://api.clickatell.com/http/sendmsg"

        Using strm As Stream = New MemoryStream(objWC.UploadValues(webURL, values))
            Using sr As StreamReader = New StreamReader(strm)

                strResult = sr.ReadToEnd()

                strm.Close()
                sr.Close()
            End Using
        End Using

        MessageBox.Show(strResult)
        End Using

    End Sub
#End Region

End Class
