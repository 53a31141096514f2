Public Class Module1Tests

    ' Runs Sub Main with the lines typed in and returns what it printed.
    Private Function RunMain(ByVal typed As String) As String
        Dim output As New StringWriter()
        Console.SetIn(New StringReader(typed))
        Console.SetOut(output)
        Module1.Main()
        Return output.ToString()
    End Function

    <Fact>
    Public Sub SumsTwoNumbers()
        Assert.Contains("The sum is: 42" & Environment.NewLine, RunMain("12" & vbLf & "30" & vbLf & vbLf))
    End Sub

    <Fact>
    Public Sub ValReadsLeadingDigitsAndTextAsZero()
        Assert.Contains("The sum is: 12" & Environment.NewLine, RunMain("12abc" & vbLf & "abc" & vbLf & vbLf))
    End Sub

End Class
