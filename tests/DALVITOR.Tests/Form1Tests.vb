Imports System.Globalization

' Drives Form1 as a user does: text typed into USDText, buttons clicked on the shown window.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test class instance for every test, so each test gets its own form and
    ''' starts with empty fields.
    ''' </summary>
    Private ReadOnly form As New DALVITOR.Form1()

    Public Sub New()
        ' Fixes "." as the decimal separator, so the form's number parsing and formatting match
        ' expected strings like "0.062" on any machine.
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        ' The form must be shown: PerformClick does nothing on a button that cannot be selected,
        ' and hidden controls cannot be.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As TextBox
        ' Searches nested containers too; a missing name throws on the index and a non-TextBox
        ' control throws on the cast.
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    Private Sub ClickButton(name As String)
        CType(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub WindowOpensWithItsTitle()
        Assert.True(form.Visible)
        Assert.Equal("Robin's Wacky Currency Converter", form.Text)
    End Sub

    <Theory>
    <InlineData("EuroCalc", "EuroText", "100", "83")>
    <InlineData("EtherCalc", "EtherText", "100", "0.062")>
    <InlineData("SolCalc", "SolText", "100", "364")>
    <InlineData("WonCalc", "WonText", "10", "11196.8")>
    <InlineData("RialCalc", "RialText", "100", "38")>
    <InlineData("LiteCalc", "LiteText", "100", "0.068")>
    Public Sub CalculateConvertsTheDollarAmount(calc As String, result As String, usd As String, expected As String)
        Box("USDText").Text = usd
        ClickButton(calc)
        Assert.Equal(expected, Box(result).Text)
    End Sub

    Private ReadOnly results As String() = {"EuroText", "EtherText", "SolText", "WonText", "RialText", "LiteText"}

    Private Sub CalculateAll(usd As String)
        Box("USDText").Text = usd
        For Each calc In {"EuroCalc", "EtherCalc", "SolCalc", "WonCalc", "RialCalc", "LiteCalc"}
            ClickButton(calc)
        Next
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheResultsAndKeepsTheInput()
        CalculateAll("100")
        ' Checking that every result is filled first means the empties after Clear prove it
        ' cleared them.
        Assert.All(results, Sub(name) Assert.NotEqual("", Box(name).Text))
        ClickButton("Clear")
        Assert.All(results, Sub(name) Assert.Equal("", Box(name).Text))
        Assert.Equal("100", Box("USDText").Text)
    End Sub

    <Fact>
    Public Sub CalculateWithNonNumericInputEmptiesTheResults()
        CalculateAll("100")
        ' Results are filled first so that empty boxes afterwards show the bad input emptied them.
        CalculateAll("abc")
        Assert.All(results, Sub(name) Assert.Equal("", Box(name).Text))
    End Sub
End Class
