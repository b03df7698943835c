' Reads and changes the settings of My.MySettings.Default:
'   Example             lists every setting with its current value
'   Example NAME        prints one setting
'   Example NAME VALUE  converts VALUE to the setting's type, sets it, saves and prints it
Module Example
    Function Main(args As String()) As Integer
        Dim settings = My.MySettings.Default
        Try
            If args.Length = 0 Then
                For Each prop As SettingsProperty In settings.Properties
                    Console.WriteLine(prop.Name & " = " & TypeDescriptor.GetConverter(prop.PropertyType).ConvertToInvariantString(settings(prop.Name)))
                Next
                Return 0
            End If
            Dim name = args(0)
            Dim current = settings(name)
            Dim converter = TypeDescriptor.GetConverter(settings.Properties(name).PropertyType)
            If args.Length > 1 Then
                CallByName(settings, name, CallType.Let, converter.ConvertFromInvariantString(args(1)))
                settings.Save()
                current = settings(name)
            End If
            Console.WriteLine(converter.ConvertToInvariantString(current))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message.Replace(Environment.NewLine, " "))
            Return 1
        End Try
    End Function
End Module
