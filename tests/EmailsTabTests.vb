Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Each test opens its own FormDriver, whose form and temporary folder are disposed when its Using
''' block ends, so files from one test never reach another.
''' </summary>
Public Class EmailsTabTests

    ''' <summary>
    ''' FormDriver records a message as caption &amp; ": " &amp; text, so "Error!" here is the
    ''' message box caption and the rest is its body.
    ''' </summary>
    Private Const FolderMessage As String = "Error!: A shortcut to a folder was dragged/dropped onto this form." & vbCrLf & "Please drag/drop a csv or txt file."

    <Fact>
    Public Sub SelectFileCountsRecordsAndRefusesEmptyAndOversizedFiles()
        Using driver As New FormDriver
            Dim form = driver.Window
            Dim list As String = driver.WriteFile("list.txt", "a@example.com", "b@example.com", "c@example.com")
            ' While the click runs, the driver's timer types list into the file dialog and presses
            ' Open.
            driver.Answering(AddressOf form.btnBrowseFolder.PerformClick, list)
            Assert.Equal(list, form.txtFile.Text)
            Assert.Equal("3 records", form.lblTotalRecords.Text)
            Assert.True(form.btnGenerateHash.Enabled)

            ' WriteFile with no lines makes an empty file: zero records disable hashing and the
            ' count falls back to "Unknown".
            driver.Answering(AddressOf form.btnBrowseFolder.PerformClick, driver.WriteFile("empty.txt"))
            Assert.False(form.btnGenerateHash.Enabled)
            Assert.Equal("Unknown", form.lblTotalRecords.Text)

            ' 101 entries is one over the 100 limit; Single() also proves the empty file above
            ' raised no message box.
            Dim oversized As String = driver.WriteFile("big.txt", Enumerable.Range(1, 101).Select(Function(i) i & "@example.com").ToArray())
            driver.Answering(AddressOf form.btnBrowseFolder.PerformClick, oversized)
            Assert.StartsWith("Error!: You selected a file with more than 100 entries.", driver.Messages.Single())
            Assert.Equal("", form.txtFile.Text)
            Assert.False(form.btnGenerateHash.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DropTakesTextCsvAndShortcutsToThemAndRefusesOthers()
        Using driver As New FormDriver
            Dim form = driver.Window
            For Each name In {"list.txt", "list.csv"}
                Dim list As String = driver.WriteFile(name, "a@example.com", "b@example.com")
                driver.Drop(list)
                Assert.Equal(list, form.txtFile.Text)
                Assert.Equal("2 records", form.lblTotalRecords.Text)
            Next

            ' An unsupported extension is refused and clears the chosen file.
            driver.Drop(driver.WriteFile("list.doc", "a@example.com"))
            Assert.Equal("Error!: Only text (.txt) and csv (.csv) files can be processed by this program.", driver.Messages.Last())
            Assert.Equal("", form.txtFile.Text)

            Dim target As String = driver.WriteFile("target.txt", "a@example.com", "b@example.com", "c@example.com")
            ' The shortcut is followed to its target, so the text box shows the .txt path, not the
            ' .lnk path.
            driver.Drop(driver.WriteShortcut("target.lnk", target))
            Assert.Equal(target, form.txtFile.Text)
            Assert.Equal("3 records", form.lblTotalRecords.Text)

            driver.Drop(driver.Folder)
            Assert.Equal(FolderMessage, driver.Messages.Last())
            Assert.Equal("", form.txtFile.Text)
            driver.Drop(driver.WriteShortcut("folder.lnk", driver.Folder))
            ' A link with an empty target gives ShortcutCreator an empty TargetPath, which the
            ' form treats like a folder.
            driver.Drop(driver.WriteShortcut("nowhere.lnk", ""))
            ' Messages now holds the .doc error plus three folder errors; Skip(1) drops the first,
            ' leaving exactly the three asserted.
            Assert.Equal({FolderMessage, FolderMessage, FolderMessage}, driver.Messages.Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateHashWritesOneHashPerLineForTheChosenOptions()
        Using driver As New FormDriver
            Dim form = driver.Window
            Dim lines As String() = {"Alice@Example.com", "bob@example.org"}
            Dim list As String = driver.WriteFile("list.txt", lines)
            driver.Drop(list)
            Dim keep As Func(Of String, String) = Function(line) line
            Dim lower As Func(Of String, String) = Function(line) line.ToLower()
            Dim upper As Func(Of String, String) = Function(line) line.ToUpper()
            ' Each tuple: algorithm radio, its name for HashAlgorithm.Create and the output file,
            ' input case radio and its transform, output case radio and its transform.
            Dim choices = {
                (form.rbEmailMD5, "MD5", form.rbEmailInputIgnore, keep, form.rbEmailOutputLowerCase, lower),
                (form.rbEmailSHA1, "SHA1", form.rbEmailInputLowerCase, lower, form.rbEmailOutputUpperCase, upper),
                (form.rbEmailSHA256, "SHA256", form.rbEmailInputUpperCase, upper, form.rbEmailOutputLowerCase, lower),
                (form.rbEmailSHA384, "SHA384", form.rbEmailInputIgnore, keep, form.rbEmailOutputUpperCase, upper),
                (form.rbEmailSHA512, "SHA512", form.rbEmailInputLowerCase, lower, form.rbEmailOutputLowerCase, lower)}
            For Each choice In choices
                choice.Item1.Checked = True
                choice.Item3.Checked = True
                choice.Item5.Checked = True
                Dim output As String = Path.Combine(driver.Folder, choice.Item2 & ".txt")
                driver.Answering(AddressOf form.btnGenerateHash.PerformClick, output)
                Dim hasher As HashAlgorithm = HashAlgorithm.Create(choice.Item2)
                Dim expected = lines.Select(Function(line) choice.Item6(BitConverter.ToString(hasher.ComputeHash(Encoding.UTF8.GetBytes(choice.Item4(line)))).Replace("-", "")))
                Assert.Equal(expected, File.ReadAllLines(output))
                Assert.Equal("Finished!: Hashes exported to file successfully!", driver.Messages.Last())
            Next

            ' Deleting the dropped file leaves the form holding a path that no longer exists, so
            ' generating must report it missing.
            File.Delete(list)
            driver.Answering(AddressOf form.btnGenerateHash.PerformClick, Path.Combine(driver.Folder, "none.txt"))
            Assert.StartsWith("Error!: Could not find", driver.Messages.Last())
        End Using
    End Sub

End Class
