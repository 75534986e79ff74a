<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmCalculator as a user does: the form is shown, and buttons are clicked.
''' </summary>
Public Class CalculatorTests

    <Fact>
    Public Sub HorsepowerShowsItsInputsAndResult()
        Using form As New frmCalculator()
            form.Show()
            form.btnHorsepower.PerformClick()
            form.Numeric1.Value = 400
            form.Numeric2.Value = 5252
            Assert.Equal("400", form.txtOutput3.Text)
            Assert.Equal(5.252, form.AxCar1.Value, 3)
            Assert.True(form.Numeric1.Visible And form.txtOutput3.Visible And form.AxCar1.Visible)
            Assert.False(form.lblIntro.Visible Or form.PictureBoxLogo.Visible Or form.AxCar2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ResultsEmptyWhenAnInputIsZero()
        Using form As New frmCalculator()
            form.Show()
            form.btnHorsepower.PerformClick()
            form.Numeric1.Value = 400
            form.Numeric2.Value = 5252
            form.Numeric2.Value = 0
            Assert.Equal("", form.txtOutput3.Text)
        End Using
    End Sub

End Class
