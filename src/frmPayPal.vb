' Payment dialog where one button opens a PayPal purchase link only if a checkbox is ticked, and
' another button closes the form.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

Public Class frmPayPal

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' If the box is unchecked, the click does nothing and shows no message.
        If CheckBoxX1.Checked = True Then
            Process.Start("https://www.paypal.com/de/xclick/business=orders@vendor.example&undefined_quantity=1&item_name=Streng vertraulich - Vollversion - Lizenzcode&item_number=SVCRY001&amount=10.00&currency_code=EUR")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub frmPayPal_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
