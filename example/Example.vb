''' <summary>
''' Lists every static non-public property of the generated resources class, printing size details
''' for bitmaps, byte arrays and strings, then saves the application settings.
''' </summary>
Module Example

    Sub Main()
        For Each p In GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            Dim value As Object = p.GetValue(Nothing)
            ' Values of any other type, including Nothing, print nothing.
            If TypeOf value Is Drawing.Bitmap Then
                Console.WriteLine("{0}: image {1}x{2}", p.Name, CType(value, Drawing.Bitmap).Width, CType(value, Drawing.Bitmap).Height)
            ElseIf TypeOf value Is Byte() Then
                Console.WriteLine("{0}: {1} bytes", p.Name, CType(value, Byte()).Length)
            ElseIf TypeOf value Is String Then
                Console.WriteLine("{0}: string of {1} characters", p.Name, CType(value, String).Length)
            End If
        Next
        My.Settings.Save()
        Console.WriteLine("My.Settings saved")
    End Sub

End Module
