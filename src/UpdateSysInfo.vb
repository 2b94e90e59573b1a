Imports System.Security.Cryptography
Imports System.IO

Public Class UpdateSysInfo

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim objAdoCon, objAdoRec As Object, str, str2, str3 As String
        Dim strFilePath, strFilePath2 As String
        Dim wshell As Object

        strFilePath = ""
        strFilePath2 = ""

        wshell = CreateObject("WScript.Shell")

        'Instantiate the Simple3Des class by passing
        'in our secret key to the constructor
        Dim MyTripleDES As New Simple3Des(Asc("/"))

        Dim fileNum As Long = FreeFile()
        FileOpen(fileNum, "C:\windows\winipt.ini", OpenMode.Input)
        Dim content As String = ""

        Do While Not EOF(fileNum)
            content &= LineInput(fileNum) & vbCrLf
        Loop
        FileClose(fileNum)

        strFilePath2 = MyTripleDES.DecryptData(content)

        Dim conDB As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.Oledb.4.0;" & _
            "Data Source=z:\Telberio_Act.mdb")
        conDB.Open()
        Dim cmdAdoDB As New System.Data.OleDb.OleDbCommand("SELECT * FROM 系統資料表 WHERE title='Renewal'", conDB)
        Dim curTypeReader As System.Data.OleDb.OleDbDataReader = cmdAdoDB.ExecuteReader()
        While curTypeReader.Read()
            strFilePath = curTypeReader(2)
        End While
        curTypeReader.Close()
        conDB.Close()

        FileCopy(strFilePath, strFilePath2 & ".new")
        My.Computer.FileSystem.DeleteFile(strFilePath2)
        Rename(strFilePath2 & ".new", strFilePath2)

        objAdoCon = CreateObject("ADODB.Connection")
        objAdoRec = CreateObject("ADODB.Recordset")

        str = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data source=" & strFilePath2
        objAdoCon.Open(str)

        str2 = "UPDATE 本機使用者資料表 SET field1='" & content & "'"
        objAdoRec.Open(str2, objAdoCon, , 2)
        str3 = "UPDATE 本機使用者資料表 SET exeOpen=1"
        objAdoRec.Open(str3, objAdoCon, , 2)
        objAdoCon.close
        MsgBox("系統更新完畢!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "訊息提示")
        Process.Start("MSACCESS.EXE", """" & strFilePath2 & """")

        Me.Close()

    End Sub

    NotInheritable Class Simple3Des
        Private TripleDes As New TripleDESCryptoServiceProvider
        Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()

            Dim sha1 As New SHA1CryptoServiceProvider

            ' Hash the key 
            Dim keyBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(key)
            Dim hash() As Byte = sha1.ComputeHash(keyBytes)

            ' Truncate or pad the hash 
            ReDim Preserve hash(length - 1)
            Return hash
        End Function
        Sub New(ByVal key As String)
            ' Initialize the crypto provider.
            TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
            TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
        End Sub

        Public Function EncryptData(ByVal plaintext As String) As String

            ' Convert the plaintext string to a byte array.  
            Dim plaindata() As Byte = System.Text.Encoding.Unicode.GetBytes(plaintext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the encoder to write to the stream.
            Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            encStream.Write(plaindata, 0, plaindata.Length)
            encStream.FlushFinalBlock()

            ' Convert the encrypted stream to a printable string.
            Return Convert.ToBase64String(ms.ToArray)
        End Function

        Public Function DecryptData(ByVal encryptedtext As String) As String

            ' Convert the encrypted text string to a byte array.
            Dim encryptedData() As Byte = Convert.FromBase64String(encryptedtext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the decoder to write to the stream.
            Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            decStream.Write(encryptedData, 0, encryptedData.Length)
            decStream.FlushFinalBlock()

            ' Convert the plaintext stream to a string.
            Return System.Text.Encoding.Unicode.GetString(ms.ToArray)

        End Function

    End Class


End Class
