Imports System.Reflection

Public Class TextTabTests

    <Fact>
    Public Sub TypedTextShowsItsHashOfTheChosenTypeInTheChosenCase()
        Using driver As New FormDriver
            Dim form = driver.Window
            form.TabControl.SelectedTab = form.tabText
            ' The standard digests of "abc", in lowercase, which is the output case in effect
            ' until the upper-case option is chosen below.
            Dim digests As New Dictionary(Of RadioButton, String) From {
                {form.rbTextMD5, "900150983cd24fb0d6963f7d28e17f72"},
                {form.rbTextSHA1, "a9993e364706816aba3e25717850c26c9cd0d89d"},
                {form.rbTextSHA256, "ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad"},
                {form.rbTextSHA384, "cb00753f45a35e8bb5a03d699ac65007272c32ab0eded1631a8b605a43ff5bed8086072ba1e7cc2358baeca134c825a7"},
                {form.rbTextSHA512, "ddaf35a193617abacc417349ae20413112e6fa4e89a97ea20a9eeee64b55d39a2192992a274fc1a836ba3c23a3feebbd454d4423643ce80e2a9ac94fa54ca49f"}}
            form.txtInput.Text = "abc"
            ' Checking a radio must recompute the hash at once; the input is set only once before
            ' the loop.
            For Each pair In digests
                pair.Key.Checked = True
                Assert.Equal(pair.Value, form.txtHash.Text)
            Next
            form.rbTextOutputUpperCase.Checked = True
            Assert.Equal(digests(form.rbTextSHA512).ToUpper(), form.txtHash.Text)
            ' Whitespace-only input yields an empty hash, not the hash of the spaces.
            form.txtInput.Text = "  "
            Assert.Equal("", form.txtHash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypedTextIsConvertedBeforeItIsHashed()
        Using driver As New FormDriver
            Dim form = driver.Window
            form.TabControl.SelectedTab = form.tabText
            ' The input case option rewrites the text box itself, and the hash is taken from the
            ' rewritten text.
            form.rbTextInputLowerCase.Checked = True
            form.txtInput.Text = "AbC"
            Assert.Equal("abc", form.txtInput.Text)
            Assert.Equal("900150983cd24fb0d6963f7d28e17f72", form.txtHash.Text)
            form.btnClear.PerformClick()
            form.rbTextInputUpperCase.Checked = True
            form.txtInput.Text = "AbC"
            Assert.Equal("ABC", form.txtInput.Text)
            ' This digest differs from the "abc" one above, which shows the upper-casing happened
            ' before hashing.
            Assert.Equal("902fbdd2b1df0c4f70b4a5d23525e932", form.txtHash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyClearAndSelectAllActOnTheTextBoxes()
        Using driver As New FormDriver
            Dim form = driver.Window
            form.TabControl.SelectedTab = form.tabText
            form.txtInput.Text = "abc"
            ' Answering presses the message box's button; the single recorded entry proves only
            ' one box opened.
            driver.Answering(AddressOf form.btnCopy.PerformClick)
            Assert.Equal({"Finished!: Hashes exported to Clipboard successfully!"}, driver.Messages)
            Assert.Equal("900150983cd24fb0d6963f7d28e17f72", Clipboard.GetText())

            ' ChrW(1) is the character Ctrl+A sends; OnKeyPress is protected, so it is invoked
            ' through reflection, and a selection length of 3 covers all of "abc".
            Dim ctrlA As New KeyPressEventArgs(ChrW(1))
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.txtInput, New Object() {ctrlA})
            Assert.True(ctrlA.Handled)
            Assert.Equal(3, form.txtInput.SelectionLength)

            ' Clear must empty both the input and the hash box.
            form.btnClear.PerformClick()
            Assert.Equal("", form.txtInput.Text)
            Assert.Equal("", form.txtHash.Text)
        End Using
    End Sub

End Class
