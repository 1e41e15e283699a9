Namespace m_ControlManipulation

    ''' <summary>
    ''' Every control of a form, those inside tab pages and group boxes included, so that
    ''' FindControl can look each one up by Name.
    ''' </summary>
    Public Class ControlsCollection

        Public Controls As New Collection

        Public Sub New(ByVal oForm As Control)
            AddControls(oForm)
        End Sub

        Private Sub AddControls(ByVal oParent As Control)
            For Each oControl As Control In oParent.Controls
                Controls.Add(oControl)
                AddControls(oControl)
            Next
        End Sub

    End Class

End Namespace
