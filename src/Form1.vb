''' <summary>
''' Computes simple interest from the principal, percent rate and time fields, and shows it green
''' until the principal changes.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads only leading digits, so blank text counts as 0; 1000, 5 and 2 give 100.
        Dim SimpleInterest As Double = Val(principalFld.Text()) * Val(rateFld.Text()) / 100 * Val(timeFld.Text())
        resultFld.Text = "$" & SimpleInterest
        resultFld.ForeColor = Color.Green
    End Sub

    Private Sub principalFld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles principalFld.TextChanged
        ' Gray marks the result as stale until it is recalculated.
        resultFld.ForeColor = Color.LightGray
    End Sub
End Class
