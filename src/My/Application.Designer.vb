Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Registro_de_Notas.frmingreso
        End Sub
    End Class
End Namespace
