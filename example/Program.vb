''' <summary>
''' Writes two connection-string settings from the default settings instance to the console.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine(My.MySettings.Default.MyConnStr)
        Console.WriteLine(My.MySettings.Default.templateConnectionString)
    End Sub
End Module
