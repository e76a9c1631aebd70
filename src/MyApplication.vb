Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Uses the ZonnewijzerKompas form from My.Forms as the application's startup main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            MainForm = Global.ZonnewijzerKompas.My.Forms.ZonnewijzerKompas
        End Sub

    End Class

End Namespace
