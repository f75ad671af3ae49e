''' <summary>
''' Form holding a property grid, with a handler attached to the grid's value-changed event that
''' takes no action.
''' </summary>
Public Class PropertyForm

    Private Sub PropertyGrid1_PropertyValueChanged(ByVal s As System.Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid1.PropertyValueChanged

    End Sub
End Class
