Imports System.Windows.Forms

''' <summary>
''' Asks for the controller's password before a write. Each model part derives its own InPW and
''' says in PasswordOK whether the typed text is the password it has just read.
''' </summary>
Public Class InPW
    Inherits Form

    Protected ReadOnly LblPW As New Label With {.AutoSize = True, .Location = New Drawing.Point(12, 18)}
    Protected ReadOnly TxtPW As New TextBox With {.UseSystemPasswordChar = True, .Location = New Drawing.Point(120, 15), .Width = 120}
    Protected ReadOnly BtnOK As New Button With {.Location = New Drawing.Point(60, 55)}
    ''' <summary>
    ''' Cancel closes the dialog through its DialogResult. OK has none, so the dialog stays open
    ''' until BtnOK_Click accepts the password.
    ''' </summary>
    Protected ReadOnly BtnNo As New Button With {.Location = New Drawing.Point(150, 55), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MaximizeBox = False
        MinimizeBox = False
        ClientSize = New Drawing.Size(270, 95)
        Controls.AddRange(New Control() {LblPW, TxtPW, BtnOK, BtnNo})
        AcceptButton = BtnOK
        CancelButton = BtnNo
        AddHandler BtnOK.Click, AddressOf BtnOK_Click
        ' Texts are chosen once, from Common.Language at construction; a later language change
        ' does not alter an open dialog.
        Select Case Common.Language
            Case Common._Language.Chinese
                Text = "输入密码" : LblPW.Text = "模块密码:" : BtnOK.Text = "确定" : BtnNo.Text = "取消"
            Case Common._Language.TW
                Text = "輸入密碼" : LblPW.Text = "模塊密碼:" : BtnOK.Text = "確定" : BtnNo.Text = "取消"
            Case Else
                Text = "Password" : LblPW.Text = "Password:" : BtnOK.Text = "OK" : BtnNo.Text = "Cancel"
        End Select
    End Sub

    ''' <summary>
    ''' Refuses every password. A derived dialog overrides it to compare the typed text with the
    ''' password it read.
    ''' </summary>
    Protected Overridable Function PasswordOK(ByVal Typed As String) As Boolean
        Return False
    End Function

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs)
        If PasswordOK(TxtPW.Text) Then
            DialogResult = DialogResult.OK
        Else
            MessageBox.Show(If(Common.Language = Common._Language.English, "Wrong password", If(Common.Language = Common._Language.TW, "密碼錯誤", "密码错误")))
            ' After a wrong password the dialog stays open with the text selected, ready to be
            ' typed over.
            TxtPW.SelectAll()
            TxtPW.Focus()
        End If
    End Sub

End Class
