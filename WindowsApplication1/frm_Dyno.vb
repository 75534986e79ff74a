' Opens web pages from the form. Each of the six button click handlers passes one of four stored
' web addresses to Process.Start, which hands it to the operating system to open. The handlers
' share only these fields, which no shown code reassigns, and no call order matters.
Partial Public Class frm_Dyno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1 and Button4 both use the order page, and Button2 and Button3 both use the packages
    ''' anchor, so editing one field changes two buttons.
    ''' </summary>
    Dim myTargetStd As String = "http://www.softwareshop.example/DynoStandardDetails.htm"
    Dim myTargetPro As String = "http://www.softwareshop.example/DynoDetails.htm"
    Dim myTargetPackage As String = "http://www.softwareshop.example/Order.htm#Packages"
    Dim myTargetOrder As String = "http://www.softwareshop.example/Order.htm"


    ''' <summary>
    ''' No Try block here, so any exception from Process.Start leaves the click handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start(myTargetOrder)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start(myTargetPro)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start(myTargetStd)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start(myTargetOrder)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start(myTargetPackage)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Process.Start(myTargetPackage)
    End Sub
End Class
