Public Class frmMAIN

    ''' <summary>
    ''' Avvia Registrazione Timbrature
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opened modally, so the menu stays blocked until this form closes.
        Form1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Avvia Registrazione Clienti
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The client register also opens modally.
        Form2.ShowDialog()
    End Sub
End Class
