Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PDF_to_Word_Converter.PDF_to_Word_Converter.FrmMain
        End Sub

    End Class

End Namespace
