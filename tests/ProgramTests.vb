Imports System.Globalization
Imports System.IO
Imports Xunit

Public Class ProgramTests
    <Fact>
    Sub MainPrintsASampleOfEachType()
        ' Saved so the Finally block can restore the culture and console writer even if Main
        ' throws.
        Dim culture = CultureInfo.CurrentCulture
        Dim console = System.Console.Out
        Dim output As New StringWriter()
        Try
            ' Invariant culture fixes the decimal point, so "2.5" and "3.0303030303030303" match
            ' whatever the machine's locale is.
            CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
            System.Console.SetOut(output)
            _1._2_Tipo_de_datos_VB.Program.Main(New String() {})
        Finally
            System.Console.SetOut(console)
            CultureInfo.CurrentCulture = culture
        End Try
        ' Blank lines are dropped by RemoveEmptyEntries, and the remaining thirteen lines must
        ' match in this order.
        Assert.Equal(New String() {
            "Integer = 15000", "Integer = 45000",
            "Long = 80", "Long = 80", "Long = 720000",
            "Single = 2.5", "Double = 3.0303030303030303",
            "String = algo", "String = algo", "String = 30", "String = 60",
            "VariantType = 99", "VariantType = 49.5"},
            output.ToString().Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries))
    End Sub
End Class
