Module Program
    Sub Main(args As String())

        'Tipo numerico

        'Tipo integer

        Dim x As Integer = 15000
        Console.WriteLine("Integer = " & x)
        ' 15000 * 3 = 45000 fits in an Integer; a result past its range throws an
        ' OverflowException.
        x = x * 3
        Console.WriteLine("Integer = " & x)

        'Tipo long

        Dim y As Long = 80
        Console.WriteLine("Long = " & y)
        Console.WriteLine("Long = " & y)
        y = y * 9000
        Console.WriteLine("Long = " & y)

        'TIpo Single

        Dim j As Single = 10
        Console.WriteLine("Single = " & j / 4)

        'Tipo double
        Dim d As Double = 100
        Console.WriteLine("Double = " & d / 33)

        'Los tipos numericos son todo por valor

        'Tipo string

        Dim z As String = "algo"

        Console.WriteLine("String = " & z)
        Console.WriteLine("String = " & z)

        Dim f As String = 30

        Console.WriteLine("String = " & f)
        ' The text "30" is converted to a number here, printing 60; text that isn't a number
        ' would throw at run time.
        Console.WriteLine("String = " & f * 2)


        'Tipo objeto

        Dim [variant] As VariantType

        [variant] = 99

        Console.WriteLine("VariantType = " & [variant])
        ' The / operator always gives a decimal result, so 99 / 2 prints 49.5.
        Console.WriteLine("VariantType = " & [variant] / 2)

    End Sub
End Module
