Imports Si3Wave
Imports Si3Wave.My

' Starts 002 once as its start does: MDItbl (hidden frame) loads, builds the child forms and shows
' MainPanel. The frame is never closed: its FormClosing ends the process.
Public Class AppFixture
    Public Sub New()
        MyProject.Forms.MDItbl.Show()
        Application.DoEvents()
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
