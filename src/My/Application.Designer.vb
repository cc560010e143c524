Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Xem_ngay_tot_xau_trong_nam.Form1
        End Sub

    End Class

End Namespace
