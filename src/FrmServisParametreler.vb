' Class handling SimpleButton1's Click event with a handler whose body is empty.
Imports DevExpress.XtraEditors

Public Class FrmServisParametreler

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
