''' <summary>
''' Sensor curve window of the Oil1, Temp1 and FuelLevel pages: shows the caption and the sensor
''' that the page set in Curve_Caption and Curve_CommBox.
''' </summary>
Public Class Frm_curve

    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Curve_Caption
        Label1.Text = Curve_CommBox.Text
    End Sub

End Class
