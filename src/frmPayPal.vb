''' <summary>
''' Opens a PayPal payment page in the default browser for each ticked option; the other button
''' closes the form.
''' </summary>
Public Class frmPayPal

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click

        ' Both checks are independent, so ticking both opens two payment pages and ticking neither
        ' opens none.
        If CheckBoxX1.Checked = True Then
            System.Diagnostics.Process.Start("https://www.paypal.com/de/xclick/business=shop@seller.example&undefined_quantity=1&item_name=Lizenzomat V8.x Lizenzcode&item_number=LIZ8346&amount=10.00&currency_code=EUR")
        End If

        If CheckBoxX3.Checked = True Then
            ' Uses the same item number as the first option but charges 8.00 EUR instead of 10.00.
            System.Diagnostics.Process.Start("https://www.paypal.com/de/xclick/business=shop@seller.example&undefined_quantity=1&item_name=Lizenzomat V8.x Upgrade&item_number=LIZ8346&amount=8.00&currency_code=EUR")
        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
