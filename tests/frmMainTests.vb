Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The jobs of SafeCrypt, run through its main window as a user runs them.
Public Class frmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a fresh
    ''' main window in its default state.
    ''' </summary>
    Private ReadOnly main As New frmMain()

    ''' <summary>
    ''' Showing the window and pumping pending messages lets it finish loading before a test clicks
    ''' anything.
    ''' </summary>
    Public Sub New()
        main.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, because closing a form removes it from OpenForms while
        ' the loop is walking it; this also closes any help or info window a test left open.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        main.Dispose()
    End Sub

    ' The next modal window (message box or file dialog) is handed to reply from a timer
    ' that ticks inside its loop, so no test waits on it.
    Private Shared Sub AnswerNextDialog(reply As Action(Of Form))
        ' This is the Windows Forms timer, so Tick runs on the UI thread through whichever message
        ' loop is pumping, including the one a modal dialog runs until it closes.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Until a modal form is open, the tick does nothing and the timer fires again 100
                ' ms later.
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                ' Disposing before replying stops further ticks, so reply runs at most once per
                ' call.
                timer.Dispose()
                reply(dialog)
            End Sub
        timer.Start()
    End Sub

    ' Types a path into a file dialog's name box and accepts it.
    Private Shared Sub ChooseFile(dialog As Form, path As String)
        ' Picks the first control whose type is exactly ComboBox and whose style is the editable
        ' DropDown, which skips derived combo types; First throws if the dialog has none.
        Dim nameBox = AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
        nameBox.Text = path
        dialog.AcceptButton.PerformClick()
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' Depth-first: each control comes before its own descendants, and the parent itself is
        ' left out.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' PerformClick runs the button handler synchronously, so the lower box already holds the
    ''' result when it is read.
    ''' </summary>
    Private Function Crypt(text As String) As String
        main.txtOriginal.Text = text
        main.cmdCrypt.PerformClick()
        Return main.txtCrypted.Text
    End Function

    <Fact>
    Public Sub StartShowsMainWindowInEncryptMode()
        Assert.Equal("SafeCrypt 1", main.Text)
        Assert.NotNull(main.Icon)
        Assert.True(main.rdbEncrypt.Checked)
        Assert.Equal("Text", main.lblText.Text)
        Assert.Equal("Crypted", main.lblCrypted.Text)
    End Sub

    <Fact>
    Public Sub EncryptShiftsEachCharacterUp()
        ' Each character moves up one code point, so a becomes b, b becomes c and c becomes d.
        Assert.Equal("bcd", Crypt("abc"))
    End Sub

    <Fact>
    Public Sub DecryptSwapsLabelsAndShiftsEachCharacterDown()
        ' Choosing decrypt swaps the captions of the two labels.
        main.rdbDecrypt.Checked = True
        Assert.Equal("Crypted", main.lblText.Text)
        Assert.Equal("Text", main.lblCrypted.Text)
        Assert.Equal("abc", Crypt("bcd"))
    End Sub

    <Fact>
    Public Sub CharacterThatCannotBeShiftedShowsInputError()
        Dim shown As String = Nothing
        AnswerNextDialog(Sub(box)
                             ' The message text is read through reflection from a non-public
                             ' instance field of the dialog form and joined to the window title
                             ' with ": ".
                             shown = box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                             box.Close()
                         End Sub)
        Crypt("ÿ")
        ' The expected string is the window title and the message text, joined by ": ".
        Assert.Equal("Error: Error: Input error", shown)
    End Sub

    <Fact>
    Public Sub CryptMenuChoosesModeAndCryptsAtOnce()
        main.txtOriginal.Text = "bcd"
        main.mnuIDecrypt.PerformClick()
        Assert.True(main.rdbDecrypt.Checked)
        Assert.Equal("abc", main.txtCrypted.Text)
        main.mnuIEncrypt.PerformClick()
        Assert.True(main.rdbEncrypt.Checked)
        ' Encrypt works on the upper box, which still holds "bcd", so the result is "cde" rather
        ' than a re-encryption of "abc".
        Assert.Equal("cde", main.txtCrypted.Text)
    End Sub

    <Fact>
    Public Sub ClearScreenEmptiesBothBoxes()
        Crypt("abc")
        main.mnuIClearScreen.PerformClick()
        Assert.Equal("", main.txtOriginal.Text)
        Assert.Equal("", main.txtCrypted.Text)
    End Sub

    <Fact>
    Public Sub OpenPutsTheFileInTheUpperBox()
        Dim path = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, "from a file")
        Crypt("abc")
        ' Closing the dialog without choosing a file must leave both boxes as they were.
        AnswerNextDialog(Sub(dialog) dialog.Close())
        main.mnuIOpen.PerformClick()
        Assert.Equal("abc", main.txtOriginal.Text)
        Assert.Equal("bcd", main.txtCrypted.Text)
        AnswerNextDialog(Sub(dialog) ChooseFile(dialog, path))
        main.mnuIOpen.PerformClick()
        File.Delete(path)
        Assert.Equal("from a file", main.txtOriginal.Text)
        ' Loading a file also empties the lower box.
        Assert.Equal("", main.txtCrypted.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheLowerBoxAsPlainText()
        ' A fresh Guid name gives a path that does not exist yet, unlike GetTempFileName, which
        ' creates the file.
        Dim path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Crypt("abc")
        AnswerNextDialog(Sub(dialog) ChooseFile(dialog, path))
        main.mnuISave.PerformClick()
        Dim saved = File.ReadAllText(path)
        File.Delete(path)
        Assert.Equal("bcd", saved)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        main.mnuIExit.PerformClick()
        ' Exit leaves the main window hidden, and Dispose still closes and disposes it afterwards.
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        main.mnuISCHelp.PerformClick()
        Dim help = Application.OpenForms.OfType(Of frmSCHelp)().Single()
        ' Single fails unless exactly one help window is open, and only labels placed directly on
        ' that form are counted.
        Assert.Equal(3, help.Controls.OfType(Of Label)().Count())
    End Sub

    <Fact>
    Public Sub InfoOpensTheInfoWindow()
        main.mnuIInfo.PerformClick()
        ' After one click, exactly one info window must be open.
        Assert.Single(Application.OpenForms.OfType(Of frmInfo)())
    End Sub
End Class
