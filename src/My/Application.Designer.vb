Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global._2007_04_19_Sosající_pták.SosajiciPtak
        End Sub
    End Class
End Namespace
