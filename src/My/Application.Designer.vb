Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Mobile_Repairing_Guide.My.Forms.MainForm
        End Sub

    End Class

End Namespace
