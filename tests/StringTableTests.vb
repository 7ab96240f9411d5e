''' <summary>
''' Checks the per-language resource string tables, each read by reflection into a key-to-text map.
''' Each table must hold 343 non-empty texts and, except for English itself, differ from English in
''' more than half its keys. Each text must also carry the same placeholders and closing mark as its
''' English counterpart. ReadTable feeds both theories, and Placeholders and Ending reduce texts to
''' comparable signatures.
''' </summary>
Public Class StringTableTests

    Public Shared ReadOnly Languages As New TheoryData(Of String) From {
        "english", "chinese", "french", "german", "italian", "portuguese", "russian", "spanish"}

    ' Each String property of My.Resources.<language>, by key, with the text it returns.
    Private Shared Function ReadTable(language As String) As Dictionary(Of String, String)
        ' Passing True makes an unknown language name throw instead of yielding Nothing.
        Dim table = GetType(My.Resources.english).Assembly.GetType("My.Resources." & language, True)
        Return table.GetProperties(BindingFlags.NonPublic Or BindingFlags.Static).
            Where(Function(p) p.PropertyType Is GetType(String)).
            ToDictionary(Function(p) p.Name, Function(p) CStr(p.GetValue(Nothing)))
    End Function

    Private Shared Function Placeholders(text As String) As String
        ' Sorting ignores order but keeps duplicates, so "{1} of {0}" matches "{0} then {1}",
        ' while "{0} {0}" does not match "{0}".
        Return String.Join(" ", Regex.Matches(text, "\{\d+\}").Select(Function(m) m.Value).OrderBy(Function(v) v))
    End Function

    <Theory>
    <MemberData(NameOf(Languages))>
    Public Sub EveryKeyHasText(language As String)
        Dim english = ReadTable("english")
        Dim table = ReadTable(language)
        Assert.Equal(343, table.Count)
        For Each entry In table
            Assert.False(String.IsNullOrEmpty(entry.Value), language & "." & entry.Key & " has no text")
        Next
        If language <> "english" Then
            Dim differing = table.Where(Function(entry) entry.Value <> english(entry.Key)).Count()
            ' With 343 keys, at least 172 must differ, since 172 * 2 = 344 > 343.
            Assert.True(differing * 2 > table.Count, language & " differs from english in only " & differing & " keys")
        End If
    End Sub

    ' The closing mark of a text (..., ?, ! or .), full-width marks read as their ASCII ones.
    Private Shared Function Ending(text As String) As String
        ' "..." is tried before ".", so "Loading..." yields "..." and "Done。" yields ".".
        Return Regex.Match(text.Replace("？", "?").Replace("！", "!").Replace("。", "."), "(\.\.\.|[.?!])?$").Value
    End Function

    <Theory>
    <MemberData(NameOf(Languages))>
    Public Sub PlaceholdersAndEndingMatchEnglish(language As String)
        Dim english = ReadTable("english")
        For Each entry In ReadTable(language)
            Assert.True(Placeholders(english(entry.Key)) = Placeholders(entry.Value),
                        language & "." & entry.Key & ": """ & entry.Value & """ does not carry the placeholders of """ & english(entry.Key) & """")
            Assert.True(Ending(english(entry.Key)) = Ending(entry.Value),
                        language & "." & entry.Key & ": """ & entry.Value & """ does not end as """ & english(entry.Key) & """ does")
        Next
    End Sub

End Class
