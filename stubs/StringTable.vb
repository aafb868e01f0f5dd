' Stand-in for the program's hidden strings. The real table is not part of this source and is
' not decoded here: every id gives the placeholder "s" & id, except the two key characters, the
' file dialog filters and the XPath expressions, which the program needs to run. Each XPath is
' the path its exporter writes, every step a placeholder.
Public Module StringTable

    Private ReadOnly Filters As Integer() = {1772970594, 1772973341, 1772973642, 1772973945,
        1772972102, 1772972405, 1772972632, 1772975175, 1772976284, 1772976733, 1772947174,
        1772947423, 1772945630, 1772945874, 1772945966, 1772948648}

    Private ReadOnly Paths As New Dictionary(Of Integer, Integer()) From {
        {1772973786, {1772970774, 1772970753}}, {1772972070, {1772970774, 1772974027}},
        {1772972594, {1772970774, 1772972487}}, {1772975462, {1772972927, 1772970866}},
        {1772976924, {1772976157, 1772970753}}, {1772977020, {1772976157, 1772974027}},
        {1772976988, {1772976157, 1772972487}}, {1772946620, {1772976157, 1772976140}},
        {1772946578, {1772976157, 1772976255}}, {1772946672, {1772976157, 1772976238}},
        {1772946646, {1772976157, 1772976217}}, {1772946484, {1772976157, 1772976200}},
        {1772946453, {1772976157, 1772976570}}, {1772946442, {1772976157, 1772976532}},
        {1772946515, {1772976157, 1772976461, 1772976807}}, {1772946863, {1772976157, 1772976461, 1772976784}},
        {1772946936, {1772976157, 1772976461, 1772976770}}, {1772946892, {1772976157, 1772976678, 1772976807}},
        {1772946712, {1772976157, 1772976678, 1772976784}}, {1772946773, {1772976157, 1772976678, 1772976770}},
        {1772946164, {1772947384}}, {1772946368, {1772947384, 1772976807}},
        {1772946223, {1772947384, 1772976784}}, {1772946187, {1772947384, 1772976770}}}

    Public Function GetString(ByVal id As Integer) As String
        If id = 1772948905 Then Return "-"
        If id = 1772948888 Then Return "+"
        If Array.IndexOf(Filters, id) >= 0 Then Return "s" & id & "|*.xml"
        If Paths.ContainsKey(id) Then Return String.Join("/", Array.ConvertAll(Paths(id), Function(s) "s" & s))
        Return "s" & id
    End Function

End Module
