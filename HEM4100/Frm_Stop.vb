Imports SmartGenHEM
''' <summary>
''' Scheduled not run: the seven words of Frm_Start, from BigConfig_Maintenance 107.
''' </summary>
Public Class Frm_Stop

    Protected Overrides ReadOnly Property First() As Integer
        Get
            Return 107
        End Get
    End Property

    Protected Overrides ReadOnly Property EnableText() As String()
        Get
            Return New String() {"定时不开机", "定時不開機", "Scheduled Not Run"}
        End Get
    End Property

End Class
