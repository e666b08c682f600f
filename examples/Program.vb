''' <summary>
''' Prints both connection-string settings from the default settings instance to the console, each
''' with a label.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("MyConnStr: " & Global.My.MySettings.Default.MyConnStr)
        Console.WriteLine("templateConnectionString: " & Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Module
