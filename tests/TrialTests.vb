''' <summary>
''' Covers how the trial file decides whether the add-in connects and which buttons are enabled. The
''' first two tests call OnConnection directly to see it fail on a missing or non-numeric file. The
''' theory goes through Connect, which writes a trial end one day before or after now.
''' </summary>
Public Class TrialTests
    Inherits AddInTest

    <Fact>
    Public Sub ConnectionFailsWithoutTrialFile()
        File.Delete(TrialFile)
        Assert.ThrowsAny(Of IOException)(Sub() Call New ConnectEsp39().OnConnection(New Word.Application(""), ext_ConnectMode.ext_cm_Startup, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub ConnectionFailsWhenTrialFileHoldsNoNumber()
        File.WriteAllText(TrialFile, "abc")
        Try
            Assert.Throws(Of InvalidCastException)(Sub() Call New ConnectEsp39().OnConnection(New Word.Application(""), ext_ConnectMode.ext_cm_Startup, Nothing, Nothing))
        Finally
            ' Removes the file even when the assertion fails, so the next test does not find it.
            File.Delete(TrialFile)
        End Try
    End Sub

    <Theory>
    <InlineData(-TimeSpan.TicksPerDay, False)>
    <InlineData(TimeSpan.TicksPerDay, True)>
    Public Sub TrialEndDecidesWhichButtonsAreEnabled(ByVal ticks As Long, ByVal enabled As Boolean)
        Dim addIn As ConnectEsp39 = Connect(New Word.Application(""), ticks)
        Dim control As IRibbonControl = New RibbonControl("Capitalize")
        ' EnableButton and NotEnableButton must return opposite values for the same trial end.
        Assert.Equal(enabled, addIn.EnableButton(control))
        Assert.Equal(Not enabled, addIn.NotEnableButton(control))
    End Sub
End Class
