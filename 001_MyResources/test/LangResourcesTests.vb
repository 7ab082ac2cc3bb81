' Tests that the resource strings come back from the generated class, and that a culture with no
' table of its own returns the neutral text.
Imports System.Globalization
Imports Xunit

Public Class LangResourcesTests

    <Fact>
    Public Sub ReadsStringsFromBothPartsOfTheClass()
        Assert.Equal("Cancel", My.Resources.LangResources.Cancel)
        Assert.Equal("10 min", My.Resources.LangResources._10min)
        Assert.Equal("Right", My.Resources.LangResources.ComboLocalization_Right)
        Assert.Equal("Show in explorer", My.Resources.LangResources.ShowInExplorer)
    End Sub

    <Fact>
    Public Sub CultureWithoutItsOwnTableFallsBackToTheNeutralText()
        My.Resources.LangResources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.Equal("Default", My.Resources.LangResources._Default)
        Finally
            ' Culture is shared static state, so resetting it keeps later tests on the default
            ' culture.
            My.Resources.LangResources.Culture = Nothing
        End Try
    End Sub
End Class
