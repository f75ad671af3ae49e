''' <summary>
''' The grid type of the table screens (alarm list, diagnostic chart, parameter and point tables);
''' it behaves as a plain DataGridView.
''' </summary>
Public Class DataGridViewEx
    Inherits System.Windows.Forms.DataGridView
End Class
