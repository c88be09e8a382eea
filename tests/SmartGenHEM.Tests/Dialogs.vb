Imports System.Windows.Forms

''' <summary>
''' Answers the dialogs a job opens while it runs, as a user would: notes the text of each
''' message box and closes it; types Password into the password dialog and confirms it, or
''' cancels it when Password is Nothing or the password was refused; hands an open curve
''' dialog to OnCurve once.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Public Password As String
    Public Prompts As Integer
    Public OnCurve As Action(Of Form)
    Private ReadOnly Tick As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler Tick.Tick, AddressOf Answer
        Tick.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not F.Visible Then Continue For
            Dim Shown As Form = F
            If F.GetType().Name = "MessageBoxForm" Then
                ' Mono's message box keeps its text in this field.
                Messages.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
                F.Close()
            ElseIf TypeOf F Is SmartGenHEM.InPW AndAlso CStr(F.Tag) <> "answered" Then
                Dim Box As TextBox = F.Controls.OfType(Of TextBox).Single()
                If Box.Text = "" Then Prompts += 1
                If Box.Text = "" AndAlso Password IsNot Nothing Then
                    Box.Text = Password
                    F.BeginInvoke(New Action(Sub() CType(Shown.AcceptButton, Button).PerformClick()))
                Else
                    F.Tag = "answered"
                    F.BeginInvoke(New Action(Sub() CType(Shown.CancelButton, Button).PerformClick()))
                End If
            ElseIf F.GetType().Name = "Frm_curve" AndAlso OnCurve IsNot Nothing Then
                Dim Edit As Action(Of Form) = OnCurve
                OnCurve = Nothing
                F.BeginInvoke(New Action(Sub() Edit(Shown)))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tick.Dispose()
    End Sub
End Class
