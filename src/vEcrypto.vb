Public Class vEcrypto
    Dim path As String
    Dim dpath As String
    'For Form Move
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub vEcrypto_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True  ' sets the value of drag to true
        mousex = Windows.Forms.Cursor.Position.X - Me.Left ' sets mouse x,y positions
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top ' sets mouse x,y positions
    End Sub

    Private Sub vEcrypto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then 'checks whether the values of drag is true or false
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey ' new Y position
            Me.Left = Windows.Forms.Cursor.Position.X - mousex ' new X position
        End If
    End Sub

    Private Sub vEcrypto_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False ' when u stop clicking this event occurs, and sets drag to false
    End Sub
    'For form move

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        'End of the application
        End
    End Sub

    Private Sub Label1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseHover
        Label1.ForeColor = Color.CornflowerBlue 'Color change on mouse hover over the close button
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Silver 'Color change when the mouse leaves the close button
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Label2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseHover
        Label2.ForeColor = Color.CornflowerBlue 'Color change on mouse hover over the minimize button
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.Silver 'Color change when the mouse leaves the minimize button
    End Sub

    Private Sub chk_DecodeFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_DecodeFile.CheckedChanged
        If chk_DecodeFile.Checked = True Then 'If checked is true
            txt_dpasword.Enabled = True
            cmd_DBrowse.Enabled = True
        Else
            txt_dpath.Enabled = False
            txt_dpasword.Enabled = False
            cmd_DBrowse.Enabled = False
        End If
    End Sub

    Private Sub chk_efile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_efile.CheckedChanged
        If chk_efile.Checked = True Then '-->
            txt_epasword.Enabled = True
            cmd_ebrowse.Enabled = True
        Else
            txt_epath.Enabled = False
            txt_epasword.Enabled = False
            cmd_ebrowse.Enabled = False
        End If
    End Sub

    Public Sub EncryptFile(ByVal sInputFilename As String, ByVal sOutputFilename As String, ByVal sKey As String)
        Dim fsInput As New System.IO.FileStream(sInputFilename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim fsEncrypted As New System.IO.FileStream(sOutputFilename, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        Try
            Dim DES As New System.Security.Cryptography.DESCryptoServiceProvider() 'Creates a new DES crypto object
            DES.Key = System.Text.ASCIIEncoding.ASCII.GetBytes(sKey.Substring(0, 8)) 'Sets the key of the DES crypto service provider
            DES.IV = System.Text.ASCIIEncoding.ASCII.GetBytes(sKey.Substring(0, 8)) 'Sets the initialization vector of the DES crypto service provider
            Dim desencrypt As System.Security.Cryptography.ICryptoTransform
            desencrypt = DES.CreateEncryptor() 'Create a DES encryptor from the above values
            Dim cryptostream As New System.Security.Cryptography.CryptoStream(fsEncrypted, desencrypt, System.Security.Cryptography.CryptoStreamMode.Write) 'Create a symmetric crypto stream
            'Read and encrypt all the data
            Dim byt As Byte() = New Byte(CInt(fsInput.Length - 1)) {}
            fsInput.Read(byt, 0, byt.Length)
            cryptostream.Write(byt, 0, byt.Length) 'Write out all bytes from the file

            cryptostream.Close() 'Close open files/crypto streams
        Finally
            fsInput.Close()
            fsEncrypted.Close()
        End Try
    End Sub
    Public Sub DecryptFile(ByVal sInputFilename As String, ByVal sOutputFilename As String, ByVal sKey As String)
        'Creates a new DES crypto object
        Dim DES As New System.Security.Cryptography.DESCryptoServiceProvider()
        'Sets the key of the DES crypto service provider
        DES.Key = System.Text.ASCIIEncoding.ASCII.GetBytes(sKey.Substring(0, 8))
        'Sets the initialization vector of the DES crypto service provider
        DES.IV = System.Text.ASCIIEncoding.ASCII.GetBytes(sKey.Substring(0, 8))
        'Opens a file stream for the encrypted file to be read from
        Dim fsread As New System.IO.FileStream(sInputFilename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        'Creates a decryptor from the above values
        Dim desdecrypt As System.Security.Cryptography.ICryptoTransform
        desdecrypt = DES.CreateDecryptor()
        'Creates a crypto stream to decrypt the file
        Dim cryptostreamDecr As System.Security.Cryptography.CryptoStream
        cryptostreamDecr = New System.Security.Cryptography.CryptoStream(fsread, desdecrypt, System.Security.Cryptography.CryptoStreamMode.Read)
        'Creates a stream for the decrypted file to be written to
        Dim fsDecrypted As New System.IO.StreamWriter(sOutputFilename)
        Try
            'Writes the contents of the decrypted stream to the decrypted file
            fsDecrypted.Write(New System.IO.StreamReader(cryptostreamDecr).ReadToEnd)
            fsDecrypted.Flush()
        Finally
            'Close the decrypted file and the encrypted one
            fsDecrypted.Close()
            fsread.Close()
        End Try
    End Sub

    Private Sub cmd_Encode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Encode.Click
        If txt_input.Text = "" Then
            MessageBox.Show("'Input Text' box must not be empty.")
            Exit Sub
        End If
        'Code for text only
        If chk_efile.Checked = False Then
            txt_encoded.Text = ""
            For Each Character As String In txt_input.Text
                txt_encoded.Text = txt_encoded.Text & Chr(Asc(Character) + 7) 'each character in message box is converted into ASCII, 7 is added to the value, converted into character again, and stored in the encoded message box
            Next
            status.Text = "Encoded successfully at " & TimeOfDay
            status.Visible = True
        Else
            'Else is for both text and text file option chacked.
            txt_encoded.Text = ""
            For Each Character As String In txt_input.Text
                txt_encoded.Text = txt_encoded.Text & Chr(Asc(Character) + 7) 'each character in message box is converted into ASCII, 7 is added to the value, converted into character again, and stored in the encoded message box
            Next
            Dim sw As System.IO.StreamWriter  'establishment of streamwriter variable
            Dim sr As String
            If path = "" Then
                MessageBox.Show("Select an output target first.")
                Exit Sub
            End If
            sw = System.IO.File.CreateText(path) 'creates the file to write to it
            For Each sr In txt_input.Lines()
                sw.WriteLine(sr)
                sw.AutoFlush = True
            Next
            sw.Close()
            If txt_epasword.TextLength < 8 Then
                System.IO.File.Delete(path)
                MessageBox.Show("Password must be at least 8 characters")
                Exit Sub
            ElseIf txt_epasword.TextLength > 24 Then
                System.IO.File.Delete(path)
                MessageBox.Show("Password must not exceed 24 characters")
                Exit Sub
            End If
            Dim pass As String = txt_epasword.Text   ' Taking the password as a String
            Dim handle As System.Runtime.InteropServices.GCHandle = Runtime.InteropServices.GCHandle.Alloc(pass, Runtime.InteropServices.GCHandleType.Pinned) 'allocates a pinned GCHandle for the password
            EncryptFile(path, path & ".vCrypt", pass)   ' CAlling the encryption module
            handle.Free()
            System.IO.File.Delete(path)
            sw.Close()
            txt_epasword.Text = ""
            txt_epath.Text = ""
            MessageBox.Show("Message Encoded within the file Successfully")
            status.Text = "Encoded Message into the file successfull at " & TimeOfDay
            status.Visible = True
        End If
    End Sub

    Private Sub cmd_ebrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ebrowse.Click
        SaveFileDialog1.ShowDialog() 'command button opens the save file dialog
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        path = SaveFileDialog1.FileName()
        txt_epath.Text = path & ".vCrypt"
    End Sub

    Private Sub cmd_DBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_DBrowse.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        dpath = OpenFileDialog1.FileName
        txt_dpath.Text = dpath

    End Sub

    Private Sub cmd_Decode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Decode.Click
        If chk_DecodeFile.Checked = False Then
            If txt_EncodedText.Text = "" Then
                MessageBox.Show("'Encoded Text' box must not be empty.")
                Exit Sub
            End If
            txt_DecodedText.Text = ""
            For Each Characterd As String In txt_EncodedText.Text
                txt_DecodedText.Text = txt_DecodedText.Text & Chr(Asc(Characterd) - 7)
                'The Decoder works when a number 7 is subtracted from each character's ASCII value.
            Next
            status.Text = "Encoded Message Decoded successfully at " & TimeOfDay
            status.Visible = True
        Else
            'Else is for both text and text file option chacked.
            txt_DecodedText.Text = ""
            For Each Characterd As String In txt_EncodedText.Text
                txt_DecodedText.Text = txt_DecodedText.Text & Chr(Asc(Characterd) - 7)
            Next
            If txt_dpasword.TextLength < 8 Then
                MessageBox.Show("Password must be of more than 8 characters")
                Exit Sub
            ElseIf txt_dpasword.TextLength > 24 Then
                MessageBox.Show("Password must not exceed 24 characters")
                Exit Sub
            End If

            If dpath = "" Then
                MessageBox.Show("Select an encrypted file first.")
                Exit Sub
            End If
            Try
                DecryptFile(dpath, "Data/temp.txt", txt_dpasword.Text)     ' Calling the decryption module
            Catch ex As Exception
                MessageBox.Show("The file could not be decoded: " & ex.Message)
                Exit Sub
            End Try
            '  The decoded text is stored temporarily in a file in the Data folder
            Dim fileTextread As String = My.Computer.FileSystem.ReadAllText("Data/temp.txt")
            System.IO.File.Delete("Data/temp.txt")
            txt_DecodedText.Text = fileTextread
            txt_dpasword.Text = ""
            txt_dpath.Text = ""
            status.Text = "Encoded Message Decoded successfully at " & TimeOfDay
            status.Visible = True
        End If
    End Sub

    Private Sub lnk_clearEncode_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_clearEncode.LinkClicked
        txt_input.Text = ""
        txt_input.Focus()
    End Sub

    Private Sub lnk_clearDecode_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_clearDecode.LinkClicked
        txt_encoded.Text = ""
        txt_encoded.Focus()
    End Sub

    Private Sub lnk_clearetext_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_clearEtext.LinkClicked
        txt_EncodedText.Text = ""
        txt_EncodedText.Focus()
    End Sub

    Private Sub lnk_cleardtext_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk_clearDtext.LinkClicked
        txt_DecodedText.Text = ""
        txt_DecodedText.Focus()
    End Sub


    Private Sub vEcrypto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
    End Sub

    Private Sub vEcrypto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt = True AndAlso e.KeyCode = Keys.E Then
            cmd_Encode.Focus()
        End If
        If e.Alt = True AndAlso e.KeyCode = Keys.D Then
            cmd_Decode.Focus()
        End If
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click

        AboutBox.ShowDialog()

    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click

        help.ShowDialog()

    End Sub
End Class
