Option Strict Off
Option Explicit On 

Imports System.IO

''' <summary>
''' Windows form that shifts each character of the text in txtOriginal up or down by one code and
''' shows the result in txtCrypted, with menu items that load, save and clear that text.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Caption strings that rdbEncrypt_CheckedChanged swaps between lblText and lblCrypted so the
    ''' labels match the chosen direction.
    ''' </summary>
    Dim strText As String = "Text"
    Dim strCrypted As String = "Crypted"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checking rdbEncrypt at load selects the shift-up direction and raises its CheckedChanged
        ' handler, which sets both label captions.
        rdbEncrypt.Checked = True
    End Sub

    ''' <summary>
    ''' Walks txtOriginal one character at a time (Mid is 1-based, so i runs from 1 to Len) and adds
    ''' or subtracts one from each character's code. For example, encrypting "AB" gives "BC" and
    ''' decrypting "BC" gives "AB"; input is always read from txtOriginal.
    ''' </summary>
    Public Sub crypt()
        Dim i As Integer
        Dim strNewString, strChar As String
        Try
            If rdbEncrypt.Checked = True Then
                For i = 1 To Len(txtOriginal.Text)
                    strChar = Mid(txtOriginal.Text, i, 1)
                    strNewString = strNewString & Chr(Asc(strChar) + 1)
                    ' txtCrypted is rewritten on every pass, so it holds the whole string once the
                    ' loop ends; with empty input the loop never runs and txtCrypted keeps its old
                    ' text.
                    txtCrypted.Text = strNewString
                Next i
            Else
                For i = 1 To Len(txtOriginal.Text)
                    strChar = Mid(txtOriginal.Text, i, 1)
                    ' Chr throws for a negative code, as when a character with code 0 is
                    ' decrypted; the Catch then shows the input error, and the output built before
                    ' that character stays in txtCrypted.
                    strNewString = strNewString & Chr(Asc(strChar) - 1)
                    txtCrypted.Text = strNewString
                Next i
            End If
        Catch
            MessageBox.Show("Error: Input error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdCrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCrypt.Click
        crypt()
    End Sub

    Private Sub rdbEncrypt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbEncrypt.CheckedChanged

        ' In decrypt mode the captions swap because txtOriginal then holds crypted text and
        ' txtCrypted holds plain text.
        If rdbEncrypt.Checked = True Then
            lblText.Text = strText
            lblCrypted.Text = strCrypted
        Else
            lblText.Text = strCrypted
            lblCrypted.Text = strText
        End If
    End Sub

    Private Sub mnuIClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIClearScreen.Click
        txtOriginal.Clear()
        txtCrypted.Clear()
    End Sub

    Private Sub mnuIOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIOpen.Click
        ' The boxes are cleared only after a file is confirmed, so cancelling keeps the current
        ' text.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtOriginal.Clear()
        txtCrypted.Clear()

        Try
            If System.IO.File.Exists(OpenFileDialog1.FileName) Then
                Dim objStreamReader As StreamReader
                objStreamReader = File.OpenText(OpenFileDialog1.FileName)
                txtOriginal.Text = objStreamReader.ReadToEnd()
                objStreamReader.Close()
            End If

            txtOriginal.SelectionStart = 0
            txtOriginal.SelectionLength = 0
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuISave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuISave.Click
        Dim osd As New Windows.Forms.SaveFileDialog

        osd.DefaultExt = "*.txt"
        osd.Filter = "TXT Files|*.txt"

        ' And evaluates both operands, so FileName.Length is read even when the dialog is
        ' cancelled; only the crypted box is written, as plain text.
        If osd.ShowDialog = Windows.Forms.DialogResult.OK And osd.FileName.Length > 0 Then
            txtCrypted.SaveFile(osd.FileName, RichTextBoxStreamType.PlainText)
        End If

    End Sub

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuIEncrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIEncrypt.Click
        ' The radio button is set before crypt runs because crypt picks its branch from
        ' rdbEncrypt, and the change also relabels the boxes.
        rdbEncrypt.Checked = True
        crypt()
    End Sub

    Private Sub mnuIDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIDecrypt.Click
        rdbDecrypt.Checked = True
        crypt()
    End Sub

    Private Sub mnuISCHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuISCHelp.Click
        ' Each click creates a new modeless window, so repeated clicks open several copies.
        Dim hlp As New frmSCHelp

        hlp.Show()
    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        ' Hands a mailto URI to the shell, which opens the default mail client with a preset
        ' subject.
        System.Diagnostics.Process.Start("mailto:contact@safecrypt.example?subject=SafeCrypt")
    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim info As New frmInfo

        info.Show()
    End Sub
End Class
