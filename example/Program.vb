''' <summary>
''' Prints both connection-string settings from the shared My.MySettings.Default instance to the
''' console, each labelled with its name.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("MyConnStr: " & Global.My.MySettings.Default.MyConnStr)
        Console.WriteLine("templateConnectionString: " & Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Module
