''' <summary>
''' About form whose link label passes a fixed web address to mBrowser._Open when clicked.
''' </summary>
Public Class frmAbout

    Private Sub lblJalveto_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblJalveto.LinkClicked
        mBrowser._Open("http://www.jalveto.example")
    End Sub
End Class
