''' <summary>
''' Reads two numbers from the console, adds them through shared module fields in AddEm, and prints
''' the sum.
''' </summary>
Module Module1

    Private mintNum1 As Integer
    Private mintNum2 As Integer
    Private mintSum As Integer

    Sub Main()
        Console.Write("Enter first number: ")
        ' Val keeps only the leading numeric part, so "12abc" gives 12 and "abc" gives 0.
        mintNum1 = Val(Console.ReadLine)

        Console.Write("Enter second number: ")
        mintNum2 = Val(Console.ReadLine)

        ' Runs after both reads because AddEm works only on the fields.
        AddEm()

        Console.WriteLine("The sum is: {0}", mintSum)
        Console.WriteLine("")

        Console.WriteLine("(Press Enter to close this window.)")
        Console.ReadLine()

    End Sub

    Private Sub AddEm()

        mintSum = mintNum1 + mintNum2

    End Sub

End Module
