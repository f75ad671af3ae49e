Imports Si3Wave

''' <summary>
''' Shares the App collection with SearchTests, so xUnit runs them one at a time on the same forms.
''' </summary>
<Collection("App")>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainPanelAfterSplash()
        Assert.True(grob_tbl.FrmMainPanel.Visible)
        Assert.False(grob_tbl.FrmSplash.Visible)
        Assert.False(grob_tbl.FrmParent.Visible)
    End Sub

End Class
