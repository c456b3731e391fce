''' <summary>
''' The INI file that keeps the program's settings: "[section]" lines, each followed by its
''' "name=value" lines. A commented section or key is written behind ";", and lines that start
''' with ";" or have no known shape are skipped when the file is read.
''' </summary>
Public Class IniFile

    Private sections As New List(Of Section)

    Public Sub New(ByVal fileName As String, ByVal loadFile As Boolean)
        If Not loadFile OrElse Not IO.File.Exists(fileName) Then Exit Sub
        Dim currSection As String = Nothing
        For Each line As String In IO.File.ReadAllLines(fileName)
            line = line.Trim
            If line.StartsWith("[") And line.EndsWith("]") Then
                currSection = line.Substring(1, line.Length - 2).Trim
                AddSection(currSection, False)
            ElseIf line.Contains("=") And Not line.StartsWith(";") And Not IsNothing(currSection) Then
                Dim eq As Integer = line.IndexOf("=")
                AddKey(line.Substring(0, eq).Trim, line.Substring(eq + 1).Trim, currSection, False, Nothing)
            End If
        Next
    End Sub

    Public Function GetSections() As List(Of Section)
        Return sections
    End Function

    Private Function GetSection(ByVal sectionName As String) As Section
        Return sections.Find(Function(s) String.Equals(s.Name, sectionName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Function AddSection(ByVal sectionName As String, ByVal commented As Boolean) As Section
        AddSection = GetSection(sectionName)
        If IsNothing(AddSection) Then
            AddSection = New Section(sectionName, commented)
            sections.Add(AddSection)
        End If
    End Function

    ''' <summary>
    ''' Returns the key, or Nothing when the section or the key is missing.
    ''' </summary>
    Public Function GetKey(ByVal keyName As String, ByVal sectionName As String) As Key
        Dim s As Section = GetSection(sectionName)
        If IsNothing(s) Then Return Nothing
        Return s.Keys.Find(Function(k) String.Equals(k.Name, keyName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' Adds the key to the section, which is added when missing; a comment other than Nothing is
    ''' written on its own ";" line above the key.
    ''' </summary>
    Public Sub AddKey(ByVal keyName As String, ByVal keyValue As String, ByVal sectionName As String, ByVal commented As Boolean, ByVal comment As String)
        Dim k As New Key(keyName, keyValue, commented)
        k.comment = comment
        AddSection(sectionName, False).Keys.Add(k)
    End Sub

    Public Sub ChangeValue(ByVal keyName As String, ByVal sectionName As String, ByVal newValue As String)
        GetKey(keyName, sectionName).Value = newValue
    End Sub

    Public Sub Save(ByVal fileName As String)
        Dim lines As New List(Of String)
        For Each s As Section In sections
            lines.Add(If(s.commented, ";", "") & "[" & s.Name & "]")
            For Each k As Key In s.Keys
                If Not IsNothing(k.comment) Then lines.Add(";" & k.comment)
                lines.Add(If(k.commented, ";", "") & k.Name & "=" & k.Value)
            Next
        Next
        IO.File.WriteAllLines(fileName, lines)
    End Sub

End Class

Public Class Section

    Public Property Name As String
    Friend commented As Boolean
    Friend Keys As New List(Of Key)

    Public Sub New(ByVal sectionName As String, ByVal commented As Boolean)
        Name = sectionName
        Me.commented = commented
    End Sub

End Class

Public Class Key

    Public Property Name As String
    Public Property Value As String
    Friend commented As Boolean
    Friend comment As String

    Public Sub New(ByVal keyName As String, ByVal keyValue As String, ByVal commented As Boolean)
        Name = keyName
        Value = keyValue
        Me.commented = commented
    End Sub

End Class
