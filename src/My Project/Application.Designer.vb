Namespace My
    ' Startet das Programm mit dem Fenster frmKoerper (StartupObject Koerperberechnung.My.MyApplication).
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Koerperberechnung.frmKoerper
        End Sub
    End Class
End Namespace
