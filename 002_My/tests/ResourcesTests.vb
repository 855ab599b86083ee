''' <summary>
''' Uses xUnit facts to check that each strongly typed resource class returns its expected texts. It
''' also checks that every shared String property of the four classes gives a non-empty value, and
''' that setting a culture still yields the neutral text.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub DescriptionLabelsReadTheirTexts()
        Assert.Equal("PLC non connesso", My.Resources.DescriptionLabels.PLCnonConnesso)
        Assert.Equal("EULA", My.Resources.DescriptionLabels.EULA)
    End Sub

    <Fact>
    Public Sub ErrorCodesReadTheirTexts()
        Assert.Equal("EC_500", My.Resources.ErrorCodes.EC_500)
        Assert.Equal("Descrizione errore 1", My.Resources.ErrorCodes.DescrizioneErrore_1)
    End Sub

    <Fact>
    Public Sub ToolTipsReadTheirTexts()
        Assert.Equal("MUTING OVERRIDE", My.Resources._ToolTip.MUTING_OVERRIDE)
        Assert.Equal("Adder", My.Resources._ToolTip.Adder)
    End Sub

    <Fact>
    Public Sub LabelsReadTheirTexts()
        Assert.Equal("Pagina", Labels.Pagina)
        Assert.Equal("Printer error", Labels.PrinterError)
    End Sub

    <Fact>
    Public Sub EveryTextOfEveryClassIsFound()
        For Each resourceClass In {GetType(My.Resources.DescriptionLabels), GetType(My.Resources.ErrorCodes), GetType(My.Resources._ToolTip), GetType(Labels)}
            ' Keeping only String-typed properties skips shared non-text properties such as
            ' Culture; Nothing is the target because these properties are shared.
            For Each resourceProperty In resourceClass.GetProperties(BindingFlags.Public Or BindingFlags.Static).Where(Function(p) p.PropertyType Is GetType(String))
                ' The message names the failing class and property.
                Assert.False(String.IsNullOrEmpty(CStr(resourceProperty.GetValue(Nothing))), resourceClass.Name & "." & resourceProperty.Name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutralText()
        My.Resources.ErrorCodes.Culture = CultureInfo.GetCultureInfo("de-DE")
        Try
            Assert.Equal("Troppi slave", My.Resources.ErrorCodes.TroppiSlave)
        Finally
            ' Culture is shared state, so it is reset even when the assertion fails, keeping other
            ' tests on the default culture.
            My.Resources.ErrorCodes.Culture = Nothing
        End Try
    End Sub

End Class
