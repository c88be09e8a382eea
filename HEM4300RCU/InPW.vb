''' <summary>
''' The password dialog of the HEM4300RCU: the typed number must equal the controller's password
''' that ReadModulePassword has just read into ContrPassword.
''' </summary>
Public Class InPW
    Inherits SmartGenHEM.InPW

    Protected Overrides Function PasswordOK(ByVal Typed As String) As Boolean
        Dim PW As UShort
        Return UShort.TryParse(Typed.Trim(), PW) AndAlso PW = ContrPassword
    End Function

End Class
