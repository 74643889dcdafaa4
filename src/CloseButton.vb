''' <summary>
''' For the button sets without Cancel: the user answers with one of the box's buttons
''' </summary>
''' <remarks></remarks>
Friend Class CloseButton
    ''' <summary>
    ''' Take the close button off the form's title bar
    ''' </summary>
    ''' <param name="Form">The form about to be shown</param>
    ''' <remarks></remarks>
    Friend Shared Sub Disable(ByVal Form As Form)
        Form.ControlBox = False
    End Sub
End Class
