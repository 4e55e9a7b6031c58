''' <summary>
''' Closes this window when butrunesclose is clicked; the class cannot be inherited.
''' </summary>
Public NotInheritable Class runestransform

    Private Sub butrunesclose_Click(sender As Object, e As EventArgs) Handles butrunesclose.Click
        Me.Close()
    End Sub
End Class
