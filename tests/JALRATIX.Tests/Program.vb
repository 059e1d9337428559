Imports JALRATIX.My

''' <summary>
''' The program as its start joins it: frmMain's default instance reads the settings (App.config)
''' into Common.Constants, as frmStartup.doLaunchPOS does, so every test talks to the stand-ins.
''' </summary>
Public Module Program
    Private started As Boolean

    Public ReadOnly Property Main As JALRATIX.frmMain
        Get
            Return MyProject.Forms.frmMain
        End Get
    End Property

    Public Sub Start()
        If started Then Return
        Main.checkClientOrServer()
        started = True
    End Sub
End Module
