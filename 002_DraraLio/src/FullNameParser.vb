Imports Microsoft.VisualBasic
Imports System
Imports System.Text
Imports System.Text.RegularExpressions

' ParsedName class, stores disambiguated name information.
Public Class ParsedName

    '' True if successful, otherwise false.
    Public Valid As Boolean = False

    ''<summary>
    '' The given name, that which comes first.  This could be a 
    '' initial and not necessarily a full first name.
    ''</summary>
    Public Given As String = ""

    ''<summary>
    '' The other names, that occur between the given name and the 
    '' family name.  This could be a and list of initials and/or 
    '' full names.
    ''</summary>
    Public Other As String = ""

    ''<summary>
    '' The family name, that which comes last.
    ''</summary>
    Public Family As String = ""

    ''<summary>
    '' The prefix, that which prefixes the full name string,
    '' if any.  Can include, for instance, a title (Mr, Mrs, Miss, etc.).
    ''</summary>
    Public Prefix As String = ""

    ''<summary>
    '' The suffix, that which is appended to the full name string.
    '' Could be a post-title or designators (Jr., III, M.D., etc.).
    ''</summary>
    Public Suffix As String = ""

End Class

' Full name parser.
' Parses a given name into a 5-part ParsedName object.
Public Class FullNameParser

    Public Function Parse(ByVal fullName As String) As ParsedName
        ' Instantiate a new ParsedName instance.  It's assumed to be valid until 
        ' proven otherwise.
        Dim name As New ParsedName
        ' Valid starts True and is only ever cleared below, so empty input returns with Valid
        ' still True and all fields empty.
        name.Valid = True

        ' Trim it.
        fullName = Trim(fullName)

        ' Replace any sequences of multiple "." with a single "."
        Do While Regex.Match(fullName, "\.\.").Success
            ' A single Replace pass pairs dots without overlap, so "...." becomes ".." and
            ' only a second pass gives "."; the loop repeats until no pair remains.
            fullName = Regex.Replace(fullName, "\.\.", ".")
        Loop

        ' Replace any sequences of multiple " " with a single " "
        Do While Regex.Match(fullName, "  ").Success
            fullName = Regex.Replace(fullName, "  ", " ")
        Loop

        ' Replace ". " with a " "
        Do While Regex.Match(fullName, "\. ").Success
            ' Runs after the dot collapse, so "J.. R" goes to "J. R" and then to "J R".
            fullName = Regex.Replace(fullName, "\. ", " ")
        Loop

        ' Replace remaining "." with a " "
        Do While Regex.Match(fullName, "\.").Success
            ' Dots with no following space become word breaks, so "J.R.Smith" becomes "J R
            ' Smith". This can leave runs of spaces, which the "[ ]+" split absorbs.
            fullName = Regex.Replace(fullName, "\.", " ")
        Loop


        ' Get out now if it turns out to be an empty string.
        If fullName.Length = 0 Then
            name.Given = ""
            name.Other = ""
            name.Family = ""
            name.Prefix = ""
            name.Suffix = ""
            Return name
        End If

        ' Extract and remove the prefix, must be first.
        Dim index As Integer = fullName.IndexOf(name.Prefix + " ")
        If name.Prefix <> String.Empty And index <> -1 Then
            fullName = fullName.Remove(index, name.Prefix.Length + 1)
        Else
            name.Prefix = String.Empty

            ' Else look for a prefix
            Dim rePrefix As New Regex("^\bmr\b|^\bmrs\b|^\bmiss\b|^\bms\b|^\bdr\b", RegexOptions.IgnoreCase)

            ' Test for a prefix matches
            Dim prefix As Match = rePrefix.Match(fullName)

            If prefix.Success Then
                ' Mark the name as invalid if the pattern is not found at the 
                ' beginning of the string.
                If prefix.Index <> 0 Then name.Valid = False

                ' Extract the prefix.
                name.Prefix = fullName.Substring(0, prefix.Index + prefix.Length)

                ' Remove prefix from string.
                fullName = fullName.Substring(prefix.Index + prefix.Length).Trim()
            End If
        End If

        ' Extract and remove the suffix, must be last.
        index = fullName.IndexOf(" " + name.Suffix)
        If name.Suffix <> String.Empty And index <> -1 Then
            fullName = fullName.Remove(index, name.Suffix.Length + 1)
        Else
            name.Suffix = String.Empty

            ' Else look for a suffix
            Dim reSuffix As New Regex("\bi\b$|\bii\b$|\biii\b$|\biv\b$|\bv\b$|\bjr\b$|\bsr\b$|\bmd\b$", RegexOptions.IgnoreCase)

            ' Test for a post-title match
            Dim suffix As Match = reSuffix.Match(fullName)
            If suffix.Success Then
                ' Mark the name as invalid if the pattern is not found at the 
                ' end of the full name string.
                If fullName.IndexOf(" ", suffix.Index + 1) <> -1 Then
                    name.Valid = False
                End If

                ' Extract the suffix (substring from the start of the match through 
                ' the rest of the string).
                name.Suffix = fullName.Substring(suffix.Index)

                ' Remove post-title from full name string.
                fullName = fullName.Substring(0, suffix.Index).Trim()
            End If
        End If

        ' Final sanity check for empty string.
        If fullName.Length > 0 Then
            ' Find space-delimited groups.
            Dim reParts As New Regex("[ ]+")
            Dim parts() As String = reParts.Split(fullName)
            Dim len As Integer = parts.Length

            ' The first part is always the given name.
            name.Given = parts(0)

            ' Branch based on the number of elements in the parsed name.
            If len <> 2 Then
                ' One part fills Given only and leaves Family empty.
                If len = 1 Then
                    ' Mark name as invalid if there is only one element 
                    ' in the string.
                    name.Valid = False
                Else
                    ' Concatenate all of the other parts into the other name (middle name).
                    Dim sb As New StringBuilder()

                    ' Everything between the first and last part goes to Other. For example,
                    ' "John Paul George Smith" gives Other "Paul George" and Family "Smith",
                    ' with Valid False because there are four parts.
                    For i As Integer = 1 To len - 2
                        sb.Append(parts(i) & " ")
                    Next i

                    ' Trim drops the space appended after the last middle part.
                    name.Other = sb.ToString().Trim()

                    ' The last part is always the family name.
                    name.Family = parts(len - 1)
                End If

                ' Mark name as invalid if it has more than three name parts.
                If len > 3 Then name.Valid = False

            Else
                ' Otherwise it is only a two-part name, a given and family name
                ' and no other name (middle name).
                name.Family = parts(len - 1)
                name.Other = String.Empty
            End If
        End If

        ' Catch for case first name in name.Prefix instead of name.Given
        If name.Prefix <> "" AndAlso name.Family = "" AndAlso name.Given <> "" Then
            name.Family = name.Given
            name.Given = name.Prefix
        End If

        Return name
    End Function

End Class
