''' <summary>
''' A modal prompt that shows a message and, depending on the mode passed to message, asks for a
''' code plus user and password (mode 0), for free text (mode 2), for OK only (mode 3) or for OK or
''' Cancel (any other mode). message sets the title and lays out the controls, then blocks in
''' ShowDialog and returns the Boolean that the closing handler leaves in RetValue. The callers then
''' read the typed values through textOut, userOut, passOut and commOut. In mode 0, btnOK can store
''' the code and the protected password in My.Settings, and txtCmy_TextChanged reads them back to
''' prefill the fields.
''' </summary>
Public Class Question

    Dim RetValue As Boolean = False
    Dim TextOutX, UserOutX, PassOutX, CommOutX As String
    Dim modeX As Integer

    Public Function message(ByVal m As Integer, ByVal tle As String, ByVal msg As String) As Boolean

        Me.Text = tle
        modeX = m
        ' Reset so that a dialog closed any other way, such as the window's close box, returns
        ' False from this call.
        RetValue = False

        ' Callers mark line breaks with "|", so "Enter code|then press OK" shows on two lines.
        msg = msg.Replace("|", vbNewLine)
        labTitle.Text = msg
        ' Clearing txtCmy fires txtCmy_TextChanged with length 0, which changes nothing, so the
        ' user and password layout is built only once a first character is typed.
        txtCmy.Text = Nothing
        txtUser.Text = Nothing
        txtPassword.Text = Nothing
        btnCancel.Visible = True

        If m = 0 Then  'ONLY append MODE

            txtOut.Visible = False
            labCmy.Visible = True
            txtCmy.Visible = True

            ' Full width for the code box; txtCmy_TextChanged narrows it to 93 when the code
            ' begins with "A".
            txtCmy.Size = New Size(143, 26)
            labUser.Visible = False
            labPassword.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False

        ElseIf m = 2 Then   'SIMPLE OPTION = CONTINUE OR PRINT

            txtOut.Visible = True
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False

        ElseIf m = 3 Then   ' SIMPLE OPTION =  CONTINUE ONLY 

            btnCancel.Visible = False
            txtOut.Visible = False
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False

        Else

            txtOut.Visible = False
            labCmy.Visible = False
            labUser.Visible = False
            labPassword.Visible = False
            txtCmy.Visible = False
            txtUser.Visible = False
            txtPassword.Visible = False
            chkSaveDetails.Visible = False

        End If


        Me.TopMost = True
        ' Blocks until one of the handlers below calls Close, then returns whatever that handler
        ' left in RetValue.
        Me.ShowDialog()
        Return RetValue

    End Function

    Public Property textOut() As String

        Set(ByVal value As String)
            TextOutX = value
        End Set
        Get
            textOut = TextOutX
        End Get

    End Property


    Public Property userOut() As String

        Set(ByVal value As String)
            UserOutX = value
        End Set
        Get
            userOut = UserOutX
        End Get

    End Property

    Public Property passOut() As String

        Set(ByVal value As String)
            PassOutX = value
        End Set
        Get
            passOut = PassOutX
        End Get

    End Property

    Public Property commOut() As String

        Set(ByVal value As String)
            CommOutX = value
        End Set
        Get
            commOut = CommOutX
        End Get

    End Property


    Private Sub Question_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qes.AcceptButton = btnOK
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        userOut = txtUser.Text
        passOut = txtPassword.Text
        commOut = txtCmy.Text

        txtCmy.Focus()

        ' Details are saved only in mode 0, and only when the box is ticked.
        If modeX = 0 Then   'We are in append mode IF =0
            If Me.chkSaveDetails.Checked Then
                ' Same first-letter rule as txtCmy_TextChanged: a code such as "a12" stores the
                ' user and the user password, while "B7" stores only a code password, each in its
                ' own setting.
                If txtCmy.Text.ToUpper.StartsWith("A") Then
                    My.Settings.lastCmy = txtCmy.Text
                    My.Settings.lastUser = txtUser.Text
                    My.Settings.lastUserPassword = Protect(txtPassword.Text)
                Else
                    My.Settings.lastCmy = txtCmy.Text
                    My.Settings.lastCmyPassword = Protect(txtPassword.Text)
                End If
                My.Settings.Save()
            End If
        End If

        RetValue = True

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        RetValue = False
        Me.Close()
    End Sub

    Private Sub txtOut_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtOut.KeyPress
        ' Handle the Enter key separately from other keys
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            RetValue = True
            ' textOut is assigned only here, trimmed, so mode 2 callers read it after Enter is
            ' pressed in txtOut.
            textOut = Me.txtOut.Text.Trim
            Close()
        Else
            MyBase.OnKeyPress(e)
        End If
    End Sub

    Private Sub txtCmy_TextChanged(sender As Object, e As EventArgs) Handles txtCmy.TextChanged

        ' The layout is decided by the first character alone: the check runs only while the length
        ' is exactly 1, so later keystrokes leave the fields as they are, and deleting back to one
        ' character runs it again.
        If Not txtCmy.Text.ToUpper.StartsWith("A") And txtCmy.Text.Length = 1 Then
            Me.chkSaveDetails.Visible = True
            ' The guard keeps the password suffix from being appended a second time when the box
            ' is cleared and a first character is typed again.
            If Not labTitle.Text.EndsWith("PASSWORDS ARE CASE SENSITIVE") Then
                labTitle.Text &= " / PASSWORD" & vbNewLine
                labTitle.Text &= vbNewLine
                labTitle.Text &= vbNewLine
                labTitle.Text &= "PASSWORDS ARE CASE SENSITIVE"
            End If

            txtCmy.Size = New Size(143, 26)
            labUser.Visible = False
            labPassword.Location = New Point(179, 143)
            labPassword.Visible = True
            txtUser.Visible = False
            txtPassword.Size = New Size(143, 26)
            txtPassword.Location = New Point(179, 160)
            txtPassword.Visible = True
            ' The prefill comes from the same setting that btnOK writes for codes not starting
            ' with "A".
            If My.Settings.saveCmyPassword Then txtPassword.Text = Unprotect(My.Settings.lastCmyPassword)

        ElseIf txtCmy.Text.Length = 1 Then
            Me.chkSaveDetails.Visible = True
            txtCmy.Size = New Size(93, 26)
            If Not labTitle.Text.EndsWith("PASSWORDS ARE CASE SENSITIVE") Then
                labTitle.Text &= " / PASSWORD" & vbNewLine
                labTitle.Text &= vbNewLine
                labTitle.Text &= vbNewLine
                labTitle.Text &= "PASSWORDS ARE CASE SENSITIVE"
            End If
            txtUser.Visible = True
            labUser.Visible = True
            txtPassword.Visible = True
            labPassword.Visible = True
            ' This branch prefills from the saved user and user password, matching the "A" branch
            ' of btnOK.
            If My.Settings.saveCmyPassword Then
                txtUser.Text = My.Settings.lastUser
                txtPassword.Text = Unprotect(My.Settings.lastUserPassword)
            End If

        End If

    End Sub

    ''' <summary>A password as the settings file keeps it: encrypted for the current user, in Base64.</summary>
    Private Shared Function Protect(ByVal pwd As String) As String
        ' The UTF-8 bytes are encrypted with Windows DPAPI for the current user account, with no
        ' extra entropy; Unprotect undoes these steps in reverse order.
        Return Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(pwd), Nothing, DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>A saved password in clear; "" where none is saved or it is not in the encrypted form.</summary>
    Private Shared Function Unprotect(ByVal saved As String) As String
        Try
            Return System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(saved), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As FormatException
            Return ""
        Catch ex As CryptographicException
            Return ""
        End Try
    End Function
End Class
