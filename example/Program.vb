''' <summary>
''' Plays the forms' part: sets each choice named on the command line, then prints every choice.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each name In args
            GetType(installinfo).GetField(name).SetValue(Nothing, True)
        Next
        For Each field In GetType(installinfo).GetFields()
            Console.WriteLine(field.Name & " = " & field.GetValue(Nothing).ToString())
        Next
    End Sub
End Module
