' Hashes text with MD5, SHA-1, SHA-256, SHA-384 or SHA-512 and shows each hash as a hex string,
' either live for typed text or line by line for a chosen file. Typed text flows through
' txtInput_TextChanged or any option change into GenHash, which fills txtHash. A file path comes
' from a drop or the browse dialog and passes through HandleDrop, which counts the lines and
' enables btnGenerateHash. Generating then reads the file at txtFile.Text and writes one hash per
' line to a chosen output file. All five Find functions share one pattern: UTF-8 bytes, then a
' digest, then lowercase hex. Option Compare Text makes every = and Select Case string test here
' case-insensitive, so ".CSV" passes as ".csv".
Option Compare Text

Imports System.IO.File
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO

Namespace HashTool
Public Class MainForm

    Private Sub frmMain_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        ' The FileDrop data holds the paths of all dropped items, but only the first one is
        ' checked and used.
        Dim fileArr As Object = e.Data.GetData(DataFormats.FileDrop)
        Dim myPath As String = fileArr.GetValue(0).ToString
        Dim fileExt As String = "" 'Let's store the file type for our final validation routine
        Dim myExtension As String = System.IO.Path.GetExtension(myPath)

        'Check for shortcut   
        Select Case myExtension
            Case Is = ".lnk"
                ' A .lnk file is resolved to its target, so a shortcut to a text or csv file is
                ' handled like the file itself.
                Dim TheShell As ShellAutomation.IShortcutCreator = New ShellAutomation.ShortcutCreator
                Dim TheLink As ShellAutomation.IShortcut
                TheLink = TheShell.CreateShortcut(myPath)
                myPath = TheLink.TargetPath ' Saves the target we should search
                ' fileExt keeps the last three characters of the target path; for example,
                ' "C:\data\list.csv" gives "csv". Math.Max stops Substring from failing on targets
                ' shorter than three characters. For a plain dropped file fileExt stays empty, so
                ' only myExtension decides the type.
                fileExt = myPath.Substring(Math.Max(myPath.Length - 3, 0)) 'Let's get the fileextension from a shortcut if possible
        End Select

        ' This catches a dropped folder, whose extension is empty, as well as a shortcut that
        ' points to a folder or resolves to no target.
        If System.IO.Directory.Exists(myPath) Or myPath = vbNullString Then
            MessageBox.Show("A shortcut to a folder was dragged/dropped onto this form." & vbNewLine _
                            & "Please drag/drop a csv or txt file.", "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtFile.Clear()
        ElseIf Not (myExtension = ".csv") And Not (myExtension = ".txt") And Not (fileExt = "csv") And Not (fileExt = "txt") Then
            'Show an error for files other than text or csv - unless a shortcut to text or csv
            MessageBox.Show("Only text (.txt) and csv (.csv) files can be processed by this program.", "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtFile.Clear()
        Else
            'Send Path to the Function Call
            HandleDrop(myPath)
        End If

    End Sub

    Private Sub frmMain_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        ' Offering the Copy effect is what lets the drop be accepted; any other data shows the
        ' no-drop cursor.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Reads the file named in txtFile.Text and writes one hash per input line to a text file
    ''' chosen by the user. It only does this when the save dialog returns OK.
    ''' </summary>
    Private Sub btnGenerateHash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGenerateHash.Click
        Dim SaveFile As New System.Windows.Forms.SaveFileDialog
        SaveFile.Filter = "Text Files (*.txt)|*.txt"
        SaveFile.FileName = "hes_output"
        Dim objReader As System.IO.StreamReader = Nothing
        Dim objWriter As System.IO.StreamWriter = Nothing
        Try
            If SaveFile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' The same reader is drained by whichever algorithm block runs first, so the loops
                ' of any later checked blocks find Peek at -1 and run zero times.
                objReader = New System.IO.StreamReader(txtFile.Text)
                objWriter = New System.IO.StreamWriter(SaveFile.FileName)
                Dim strOutput As String = ""

                'MD5
                If rbEmailMD5.Checked Then
                    Do While objReader.Peek() <> -1
                        Dim inputDisplay As String = objReader.ReadLine()
                        ' Input case is forced only when lower or upper is chosen; otherwise the
                        ' line is hashed as read. Case matters because, for example, "A" and "a"
                        ' give different digests.
                        If rbEmailInputLowerCase.Checked Then
                            inputDisplay = inputDisplay.ToLower
                        ElseIf rbEmailInputUpperCase.Checked Then
                            inputDisplay = inputDisplay.ToUpper
                        End If
                        If rbEmailOutputLowerCase.Checked Then
                            strOutput = FindMD5(inputDisplay).ToLower
                        Else
                            strOutput = FindMD5(inputDisplay).ToUpper
                        End If
                        ' Every hash, the last one included, ends with a line break, so the output
                        ' has exactly one line per input line.
                        objWriter.Write(strOutput + vbNewLine)
                    Loop
                End If

                'SHA-1
                If rbEmailSHA1.Checked Then
                    Do While objReader.Peek() <> -1
                        Dim inputDisplay As String = objReader.ReadLine()
                        If rbEmailInputLowerCase.Checked Then
                            inputDisplay = inputDisplay.ToLower
                        ElseIf rbEmailInputUpperCase.Checked Then
                            inputDisplay = inputDisplay.ToUpper
                        End If
                        If rbEmailOutputLowerCase.Checked Then
                            strOutput = FindSHA1(inputDisplay).ToLower
                        Else
                            strOutput = FindSHA1(inputDisplay).ToUpper
                        End If
                        objWriter.Write(strOutput + vbNewLine)
                    Loop
                End If

                'SHA-256
                If rbEmailSHA256.Checked Then
                    Do While objReader.Peek() <> -1
                        Dim inputDisplay As String = objReader.ReadLine()
                        If rbEmailInputLowerCase.Checked Then
                            inputDisplay = inputDisplay.ToLower
                        ElseIf rbEmailInputUpperCase.Checked Then
                            inputDisplay = inputDisplay.ToUpper
                        End If
                        If rbEmailOutputLowerCase.Checked Then
                            strOutput = FindSHA256(inputDisplay).ToLower
                        Else
                            strOutput = FindSHA256(inputDisplay).ToUpper
                        End If
                        objWriter.Write(strOutput + vbNewLine)
                    Loop
                End If

                'SHA-384
                If rbEmailSHA384.Checked Then
                    Do While objReader.Peek() <> -1
                        Dim inputDisplay As String = objReader.ReadLine()
                        If rbEmailInputLowerCase.Checked Then
                            inputDisplay = inputDisplay.ToLower
                        ElseIf rbEmailInputUpperCase.Checked Then
                            inputDisplay = inputDisplay.ToUpper
                        End If
                        If rbEmailOutputLowerCase.Checked Then
                            strOutput = FindSHA384(inputDisplay).ToLower
                        Else
                            strOutput = FindSHA384(inputDisplay).ToUpper
                        End If
                        objWriter.Write(strOutput + vbNewLine)
                    Loop
                End If

                'SHA-512
                If rbEmailSHA512.Checked Then
                    Do While objReader.Peek() <> -1
                        Dim inputDisplay As String = objReader.ReadLine()
                        If rbEmailInputLowerCase.Checked Then
                            inputDisplay = inputDisplay.ToLower
                        ElseIf rbEmailInputUpperCase.Checked Then
                            inputDisplay = inputDisplay.ToUpper
                        End If
                        If rbEmailOutputLowerCase.Checked Then
                            strOutput = FindSHA512(inputDisplay).ToLower
                        Else
                            strOutput = FindSHA512(inputDisplay).ToUpper
                        End If
                        objWriter.Write(strOutput + vbNewLine)
                    Loop
                End If

                objWriter.Close()
                MessageBox.Show("Hashes exported to file successfully!", "Finished!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            ' A missing or locked input or output file lands here, and any lines written so far
            ' stay in the output file.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closing in Finally releases both files on the error path too.
            If objReader IsNot Nothing Then objReader.Close()
            If objWriter IsNot Nothing Then objWriter.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the chosen path, counts its lines and decides whether batch generation is allowed.
    ''' ReadAllLines exceptions are not caught here, so they go to the calling event handler.
    ''' </summary>
    Private Sub HandleDrop(ByVal strFilePath As String)
        Dim Records = 0
        txtFile.Text = strFilePath

        'Get the total records
        Records = System.IO.File.ReadAllLines(strFilePath).Length

        ' An empty file disables generation because there would be nothing to hash.
        If Records = 0 Then
            btnGenerateHash.Enabled = False
            lblTotalRecords.Text = "Unknown"
        ElseIf Records > 100 Then
            MessageBox.Show("You selected a file with more than 100 entries." & vbNewLine _
                            & "This File Size is not processable with this program.", "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            btnGenerateHash.Enabled = False
            txtFile.Clear()
            lblTotalRecords.Text = "Unknown"
        Else
            btnGenerateHash.Enabled = True
            ' A file of 1 to 100 lines enables generation. One line shows "Unknown", while 42
            ' lines, for example, shows "42 records".
            Select Case Records
                Case Is = 1 : lblTotalRecords.Text = "Unknown"
                Case Else : lblTotalRecords.Text = Records & " records"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Returns the MD5 digest of the UTF-8 bytes of strIn as 32 lowercase hex characters; callers
    ''' change the case afterwards if they need to.
    ''' </summary>
    Private Function FindMD5(ByVal strIn As String) As String
        'Declare MD5 object
        Dim md5Hasher As MD5 = MD5.Create()

        'Convert strIn to an array and compute the hash.
        Dim data As Byte() = _
            md5Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strIn))

        'Create a new StringBuilder to collect the bytes
        'and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        'Loop through each byte of the array and format each one
        'as a hexadecimal string.
        Dim i As Integer
        For i = 0 To data.Length - 1
            ' The "x2" format pads every byte to two digits; for example, byte 10 becomes "0a".
            ' This keeps the string length at exactly twice the digest size.
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        'Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Returns the SHA-1 digest of the UTF-8 bytes of strIn as 40 lowercase hex characters.
    ''' </summary>
    Private Function FindSHA1(ByVal strIn As String) As String
        'Declare SHA-1 object
        Dim SHAHasher As SHA1 = SHA1.Create()

        'Convert strIn to an array and compute the hash.
        Dim data As Byte() = _
            SHAHasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strIn))

        'Create a new StringBuilder to collect the bytes
        'and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        'Loop through each byte of the array and format each one
        'as a hexadecimal string.
        Dim i As Integer
        For i = 0 To data.Length - 1
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        'Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Returns the SHA-256 digest of the UTF-8 bytes of strIn as 64 lowercase hex characters.
    ''' </summary>
    Private Function FindSHA256(ByVal strIn As String) As String
        'Declare SHA-256 object
        Dim SHA256Hasher As SHA256 = SHA256.Create()

        'Convert strIn to an array and compute the hash.
        Dim data As Byte() = _
            SHA256Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strIn))

        'Create a new StringBuilder to collect the bytes
        'and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        'Loop through each byte of the array and format each one
        'as a hexadecimal string.
        Dim i As Integer
        For i = 0 To data.Length - 1
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        'Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Returns the SHA-384 digest of the UTF-8 bytes of strIn as 96 lowercase hex characters.
    ''' </summary>
    Private Function FindSHA384(ByVal strIn As String) As String
        'Declare SHA-384 object
        Dim SHA384Hasher As SHA384 = SHA384.Create()

        'Convert strIn to an array and compute the hash.
        Dim data As Byte() = _
            SHA384Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strIn))

        'Create a new StringBuilder to collect the bytes
        'and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        'Loop through each byte of the array and format each one
        'as a hexadecimal string.
        Dim i As Integer
        For i = 0 To data.Length - 1
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        'Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Returns the SHA-512 digest of the UTF-8 bytes of strIn as 128 lowercase hex characters.
    ''' </summary>
    Private Function FindSHA512(ByVal strIn As String) As String
        'Declare SHA-512 object
        Dim SHA512Hasher As SHA512 = SHA512.Create()

        'Convert strIn to an array and compute the hash.
        Dim data As Byte() = _
            SHA512Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(strIn))

        'Create a new StringBuilder to collect the bytes
        'and create a string.
        Dim sBuilder As New System.Text.StringBuilder()

        'Loop through each byte of the array and format each one
        'as a hexadecimal string.
        Dim i As Integer
        For i = 0 To data.Length - 1
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        'Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    Private Sub btnBrowseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseFolder.Click
        Using openFile As New OpenFileDialog
            openFile.Filter = "All suitable files(*.txt; *.csv)|*.txt; *.csv|Text Files (*.txt)|*.txt|CSV Files (*.csv)|*.csv|All files (*.*)|*.*"
            ' FilterIndex is one-based, so 4 selects "All files (*.*)" at first. A file picked
            ' here skips the txt/csv extension check that drops go through and goes straight to
            ' HandleDrop.
            openFile.FilterIndex = 4
            openFile.Title = "Select a file to get a list of hash values"
            If openFile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                HandleDrop(openFile.FileName)
            End If
        End Using
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies only when the trimmed hash has content; a blank hash box does nothing and shows
        ' no message.
        Select Case txtHash.Text.Trim
            Case Is <> vbNullString
                'Store trimmed hash in clipboard
                Clipboard.SetDataObject(txtHash.Text.Trim)
                MessageBox.Show("Hashes exported to Clipboard successfully!", "Finished!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear all input fields
        txtInput.Clear()
        txtHash.Clear()
    End Sub

    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        Select Case e.KeyChar
            ' Ctrl+A arrives as character code 1, which a plain TextBox does not treat as select
            ' all. Marking it handled stops the key from being passed on after the selection is
            ' made.
            Case Convert.ToChar(1)
                CType(sender, TextBox).SelectAll()
                e.Handled = True
        End Select
    End Sub

    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' GenHash may replace the whole text when it forces case, which moves the caret. Restoring
        ' the saved position keeps typing at the same place.
        Dim selectionStart As Integer = txtInput.SelectionStart
        GenHash()
        txtInput.Select(selectionStart, 0)
    End Sub

    Private Sub rbTextOutput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTextMD5.CheckedChanged, rbTextOutputUpperCase.CheckedChanged, _
     rbTextSHA1.CheckedChanged, rbTextSHA256.CheckedChanged, rbTextSHA384.CheckedChanged, rbTextSHA512.CheckedChanged, rbTextOutputLowerCase.CheckedChanged, _
     rbTextInputUpperCase.CheckedChanged, rbTextInputLowerCase.CheckedChanged, rbTextInputIgnore.CheckedChanged
        ' Any change of algorithm, input case or output case recomputes the hash at once from the
        ' current text.
        GenHash()
    End Sub

    ''' <summary>
    ''' Builds txtHash from txtInput using the current text options. The case choice rewrites the
    ''' input box itself, so the user sees the converted text.
    ''' </summary>
    Private Sub GenHash()
        'Convert inputs to
        'Lowercase
        If rbTextInputLowerCase.Checked = True Then
            txtInput.Text = txtInput.Text.ToLower()
        'Uppercase
        ElseIf rbTextInputUpperCase.Checked = True Then
            Me.txtInput.Text = txtInput.Text.ToUpper()
        End If

        ' Trimming means leading and trailing spaces are never hashed; for example, " abc " and
        ' "abc" give the same hash.
        Dim strInput As String = txtInput.Text.Trim
        Dim myHash As String = ""

        ' Text that trims to nothing skips hashing, so txtHash is set to an empty string.
        Select Case strInput
            Case Is <> vbNullString
                'MD5
                If rbTextMD5.Checked = True Then
                    myHash = FindMD5(strInput)
                End If

                'SHA-1
                If rbTextSHA1.Checked = True Then
                    myHash = FindSHA1(strInput)
                End If

                'SHA-256
                If rbTextSHA256.Checked = True Then
                    myHash = FindSHA256(strInput)
                End If

                'SHA-384
                If rbTextSHA384.Checked = True Then
                    myHash = FindSHA384(strInput)
                End If

                'SHA-512
                If rbTextSHA512.Checked = True Then
                    myHash = FindSHA512(strInput)
                End If

                'Lowercase or Uppercase for hashes
                If rbTextOutputLowerCase.Checked = True Then
                    myHash = myHash.ToLower
                Else
                    myHash = myHash.ToUpper
                End If
        End Select

        txtHash.Text = myHash
    End Sub

    Private Sub lnkWebsite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWebsite.LinkClicked
        ' Opens the fixed web address with the system's default handler for it.
        System.Diagnostics.Process.Start("http://www.belvolin.com")
    End Sub

    Private Sub lnkProVersion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkProVersion.LinkClicked
        ' Opens the fixed web address with the system's default handler for it.
        System.Diagnostics.Process.Start("http://www.belvolin.com/index.php?page=ProVersion")
    End Sub
End Class
End Namespace
