' Declared defaults, read from the default instance. SaveTests loads that instance
' before anything is saved, so these tests see a fresh settings folder.
Public Class DefaultsTests
    <Fact>
    Public Sub EverySettingReadsItsDeclaredDefault()
        Dim wrong As New List(Of String)
        For Each prop In GetType(My.MySettings).GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            Dim declared = prop.GetCustomAttribute(Of DefaultSettingValueAttribute)()
            Dim expected = If(declared Is Nothing, Nothing, TypeDescriptor.GetConverter(prop.PropertyType).ConvertFromInvariantString(declared.Value))
            Dim actual = prop.GetValue(My.MySettings.Default)
            If Not Equals(expected, actual) Then wrong.Add($"{prop.Name}: {actual} instead of {expected}")
        Next
        Assert.Empty(wrong)
    End Sub
End Class
