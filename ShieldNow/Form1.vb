Imports System.IO
Imports System.Security.Cryptography

Public Class Form1

    Dim strFileToEncrypt As String
    Dim strFileToDecrypt As String
    Dim strOutputEncrypt As String
    Dim strOutputDecrypt As String
    Dim fsInput As FileStream
    Dim fsOutput As FileStream
    Dim strFileNameToShield, strUnShieldedFileName As String

    Private Function CreateKey(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim bytDataToHash(chrData.GetUpperBound(0)) As Byte
        Dim i As Integer

        For i = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = Asc(chrData(i))
        Next

        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        Dim bytKey(31) As Byte
        For i = 0 To 31
            bytKey(i) = bytResult(i)
        Next
        Return bytKey
    End Function

    Private Function CreateIV(ByVal strPassword As String) As Byte()

        Dim chrData() As Char = strPassword.ToCharArray
        Dim bytDataToHash(chrData.GetUpperBound(0)) As Byte

        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = Asc(chrData(i))
        Next

        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        Dim bytIV(15) As Byte
        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV

    End Function

    Private Sub EncryptOrDecryptFile(ByVal strInputFile As String, _
                            ByVal strOutputFile As String, _
                            ByVal bytKey() As Byte, _
                            ByVal bytIV() As Byte, _
                            ByVal Direction As CryptoAction)

        Try
            fsInput = New FileStream(strInputFile, FileMode.Open, FileAccess.Read)
            fsOutput = New FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)
            fsOutput.SetLength(0)

            Const BLOCK_SIZE As Integer = 4096
            Dim bytBuffer(BLOCK_SIZE) As Byte
            Dim intBytesRead As Integer
            Dim lngBytesProcessed As Long = 0
            Dim lngFileLength As Long = fsInput.Length

            Dim Aes As New System.Security.Cryptography.RijndaelManaged

            Dim CryptoStream As CryptoStream


            Select Case Direction
                Case CryptoAction.ActionEncrypt
                    CryptoStream = New CryptoStream(fsOutput, _
                        Aes.CreateEncryptor(bytKey, bytIV), _
                        CryptoStreamMode.Write)
                Case CryptoAction.ActionDecrypt
                    CryptoStream = New CryptoStream(fsOutput, _
                        Aes.CreateDecryptor(bytKey, bytIV), _
                        CryptoStreamMode.Write)
            End Select

            Do While lngBytesProcessed < lngFileLength
                intBytesRead = fsInput.Read(bytBuffer, 0, BLOCK_SIZE)
                CryptoStream.Write(bytBuffer, 0, intBytesRead)
                lngBytesProcessed = lngBytesProcessed + intBytesRead
            Loop

            CryptoStream.Close()
            fsInput.Close()
            fsOutput.Close()

            If Direction = CryptoAction.ActionEncrypt Then
                MsgBox("Shield Process Completed!", MsgBoxStyle.Information, "Shield")

            Else

                MsgBox("UnShield Process Completed!", MsgBoxStyle.Information, "UnShield")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
            If fsInput IsNot Nothing Then fsInput.Close()
            If fsOutput IsNot Nothing Then fsOutput.Close()
        End Try

    End Sub
    
    Private Enum CryptoAction
        ActionEncrypt = 1
        ActionDecrypt = 2
    End Enum

    Private Sub BSInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSInput.Click
        Open.Filter = "All files (*.*)|*.*"
        If Open.ShowDialog = Windows.Forms.DialogResult.OK Then
            SInput.Text = Open.FileName
            SOutput.Clear()
            strFileNameToShield = Path.GetFileName(SInput.Text)
        End If
    End Sub

    Private Sub BSOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSOutput.Click
        If SInput.Text = "" Then
            MsgBox("Please select an input file.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Folder.Description = "Please select an output folder:"
        If Folder.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Folder.SelectedPath.EndsWith("\") Then
                SOutput.Text = Folder.SelectedPath + strFileNameToShield + ".jsn"
            Else
                SOutput.Text = Folder.SelectedPath + "\" + strFileNameToShield + ".jsn"
            End If
        End If
    End Sub

    Private Sub Shield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shield.Click
        If SInput.Text = "" Or SOutput.Text = "" Then
            MsgBox("Please select an input and output file.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Try
            BG1.RunWorkerAsync()
        Catch ex As Exception
            Label7.SendToBack()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub BUInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUInput.Click
        Open.Filter = "DalmeNex Shield Now (*.jsn)|*.jsn"
        If Open.ShowDialog = Windows.Forms.DialogResult.OK Then
            UInput.Text = Open.FileName
            UOutput.Clear()
            strUnShieldedFileName = Path.GetFileNameWithoutExtension(UInput.Text)
        End If
    End Sub

    Private Sub BUOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUOutput.Click
        If UInput.Text = "" Then
            MsgBox("Please select an input file.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Folder.Description = "Please select an output folder:"
        If Folder.ShowDialog = Windows.Forms.DialogResult.OK Then
            If Folder.SelectedPath.EndsWith("\") Then
                UOutput.Text = Folder.SelectedPath + strUnShieldedFileName
            Else
                UOutput.Text = Folder.SelectedPath + "\" + strUnShieldedFileName
            End If
        End If
    End Sub

    Private Sub UnShield_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnShield.Click
        If UInput.Text = "" Or UOutput.Text = "" Then
            MsgBox("Please select an input and output file.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Try
            BG2.RunWorkerAsync()
        Catch ex As Exception
            Label7.SendToBack()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MsgBox("The engine of this program is generated by RalbeVia Engine System." + vbCr + "Engine Name: Shield (LorvoVio Technology)" + vbCr + "Moderator: Alex Sample" + vbCr + "Producer: Sam Sample" + vbCr + "Support: DalmeNex Technologies", MsgBoxStyle.Information, Me.Text)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        MsgBox("This software is developed under NorvaFen Protection.", MsgBoxStyle.Information, Me.Text)
    End Sub

    Private Sub BG1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BG1.DoWork
        Label7.BringToFront()
        Dim bytKey() As Byte = CreateKey(SPass.Text)
        Dim bytIV() As Byte = CreateIV(SPass.Text)
        EncryptOrDecryptFile(SInput.Text, SOutput.Text, bytKey, bytIV, CryptoAction.ActionEncrypt)
        Label7.SendToBack()
    End Sub

    Private Sub BG2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BG2.DoWork
        Label7.BringToFront()
        Dim bytKey() As Byte = CreateKey(UPass.Text)
        Dim bytIV() As Byte = CreateIV(UPass.Text)
        EncryptOrDecryptFile(UInput.Text, UOutput.Text, bytKey, bytIV, CryptoAction.ActionDecrypt)
        Label7.SendToBack()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
