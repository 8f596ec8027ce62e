''' <summary>
''' Builds a random password of a typed length from uppercase letters, lowercase letters and digits,
''' and offers menu and link actions. The generate click checks the length, resets the shared
''' strPassword buffer, then for each position picks one of three character classes and calls upper,
''' lower or number, each appending one character. All randomness comes from RandomIndex, which
''' draws from a cryptographic generator. The remaining handlers exit, open the help or info window,
''' or launch a mail or web link.
''' </summary>
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim strChar As String
    Dim strPassword As String
    Private ReadOnly rng As New System.Security.Cryptography.RNGCryptoServiceProvider

    ''' <summary>
    ''' Requires count &gt; 0. Rejects raw 32-bit values at or above limit so every result is
    ''' equally likely; e.g. count 10 gives limit 4294967295 - 5 = 4294967290, leaving exactly
    ''' 429496729 values per digit.
    ''' </summary>
    Private Function RandomIndex(ByVal count As Integer) As Integer
        Dim bytes(3) As Byte
        Dim value As UInteger
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(count))
        Do
            rng.GetBytes(bytes)
            value = BitConverter.ToUInt32(bytes, 0)
        Loop While value >= limit
        Return CInt(value Mod CUInt(count))
    End Function

    Private Sub cmdGenerize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGenerize.Click
        If IsNumeric(txtLength.Text) Then
            txtPassword.Clear()
            strChar = ""
            ' Clearing here matters because the helpers append to strPassword, so a previous
            ' password would otherwise carry over.
            strPassword = ""

            Dim intLength As Integer
            Dim i As Integer
            intLength = txtLength.Text
            Dim intCase As Integer = 0

            ' A length of zero or less skips the loop and shows an empty password.
            For i = 1 To intLength
                intCase = RandomIndex(3)
                If intCase = 0 Then
                    upper()
                ElseIf intCase = 1 Then
                    lower()
                ElseIf intCase = 2 Then
                    number()
                End If
            Next
            txtPassword.Text = strPassword
        Else
            MessageBox.Show("Input was not numeric", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    Public Sub upper()
        Dim UpperChars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        strChar = UpperChars.Chars(RandomIndex(26))
        strPassword = strPassword + strChar
    End Sub
    Public Sub lower()
        Dim LowerChars As String = "abcdefghijklmnopqrstuvwxyz"
        strChar = LowerChars.Chars(RandomIndex(26))
        strPassword = strPassword + strChar
    End Sub
    Public Sub number()
        ' The 0–9 index converts to its single-digit string.
        strChar = RandomIndex(10)
        strPassword = strPassword + strChar
    End Sub

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuIHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIHelp.Click
        Dim frmGH As New Generize.frmGHelp
        frmGH.Show()
    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        System.Diagnostics.Process.Start("mailto:info@softhouse.example?subject=Generize")
    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim frmI As New Generize.frmInfo
        frmI.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.softhouse.example")
    End Sub
End Class
