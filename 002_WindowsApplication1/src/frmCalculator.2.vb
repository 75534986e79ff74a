Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides every part that a calculator or the calibration shows, and the intro over the display,
    ''' and puts back what single calculators move. Input values are left alone: their ValueChanged
    ''' would store them under the new CalcSelect.
    ''' </summary>
    Private Sub ClearDisplay()
        For Each part As Control In New Control() {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8, Label9, _
                Numeric1, Numeric2, Numeric3, Numeric4, Numeric5, Numeric6, txtOutput1, txtOutput2, txtOutput3, _
                AxCar1, AxCar2, Panel2, Panel3, Panel4, Panel5, txtFloating, lblIntro, PictureBoxLogo}
            part.Visible = False
        Next
        TableLayoutPanel1.Top = 28
        AxCar1.Left = 388
        txtOutput1.Width = 60 : txtOutput2.Width = 60 : txtOutput3.Width = 60
    End Sub

    ''' <summary>
    ''' Empties the results, so that a calculation whose inputs are not all positive shows none.
    ''' </summary>
    Private Sub ResetInputs()
        txtOutput1.Text = "" : txtOutput2.Text = "" : txtOutput3.Text = ""
    End Sub

End Class
