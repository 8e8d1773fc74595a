' Part of the stand-in page engine (see Engine.vb): a loaded page and its elements, as IDocument and
' IElement see them.
Imports System.Net
Imports System.Text.RegularExpressions

Namespace Mono.WebKit

    Public Class Page
        Private Shared ReadOnly Markup As New Regex("<(/?)([a-zA-Z][\w-]*)((?:[^>""']|""[^""]*""|'[^']*')*)>")
        Private Shared ReadOnly Hidden As New Regex("<(script|style)\b.*?</\1\s*>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private ReadOnly Browser As Engine
        Private ReadOnly Tags As New List(Of Tag)
        Private ReadOnly FormFaces As New List(Of IElement)
        Friend ReadOnly Face As IDocument
        Friend ReadOnly Text As String

        Public ReadOnly Property Url As String

        Sub New(browser As Engine, url As String, html As String)
            Me.Browser = browser
            Me.Url = url
            Face = Facade.Serve(Of IDocument)(Me)
            Dim form As Tag = Nothing
            Dim textarea As Tag = Nothing
            Dim textStart As Integer
            For Each m As Match In Markup.Matches(html)
                Dim name = m.Groups(2).Value.ToLowerInvariant()
                If m.Groups(1).Value = "/" Then
                    If name = "form" Then form = Nothing
                    If name = "textarea" AndAlso textarea IsNot Nothing AndAlso Not textarea.HasAttribute("value") Then
                        textarea.SetAttribute("value", WebUtility.HtmlDecode(html.Substring(textStart, m.Index - textStart)))
                    End If
                    Continue For
                End If
                Dim tag As New Tag(Face, name, m.Groups(3).Value)
                Tags.Add(tag)
                If name = "form" Then
                    form = tag
                    FormFaces.Add(tag.Face)
                ElseIf form IsNot Nothing AndAlso tag.IsField Then
                    form.Fields.Add(tag)
                End If
                If name = "textarea" Then
                    textarea = tag
                    textStart = m.Index + m.Length
                End If
            Next
            Dim words = WebUtility.HtmlDecode(Markup.Replace(Hidden.Replace(html, ""), vbLf))
            Text = String.Join(vbCrLf, words.Split({vbCr, vbLf}, StringSplitOptions.None).Select(Function(line) line.Trim()).Where(Function(line) line <> ""))
        End Sub

        Public Function GetElementById(id As String) As IElement
            Return Tags.FirstOrDefault(Function(t) t.GetAttribute("id") = id)?.Face
        End Function

        Public ReadOnly Property Forms As IElementCollection
            Get
                Return Facade.Serve(Of IElementCollection)(FormFaces)
            End Get
        End Property

        ''' <summary>No scripts run here, but a call of submit() submits the page's form.</summary>
        Public Function InvokeScript(script As String) As String
            ' Whatever form the script names, the first form tag of the page is submitted, and any
            ' other script text is dropped. A real engine would run the script.
            If script.Contains("submit()") AndAlso FormFaces.Count > 0 Then Browser.Submit(Tags.First(Function(t) t.TagName = "form"))
            Return Nothing
        End Function
    End Class

    Public Class Tag
        Private Shared ReadOnly Pairs As New Regex("([^\s=/""']+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s""'>]+)))?")
        Private ReadOnly Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly Fields As New List(Of Tag)
        Friend ReadOnly Face As IElement

        Public ReadOnly Property Owner As IDocument
        Public ReadOnly Property TagName As String

        Sub New(owner As IDocument, name As String, attributes As String)
            Me.Owner = owner
            TagName = name
            Face = Facade.Serve(Of IElement)(Me)
            For Each m As Match In Pairs.Matches(attributes)
                ' A repeated attribute keeps its last value here. An HTML parser keeps the first
                ' one and drops the rest.
                Values(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value & m.Groups(3).Value & m.Groups(4).Value)
            Next
        End Sub

        ''' <summary>A named field that a form sends: no buttons, and boxes only when checked.</summary>
        Friend ReadOnly Property IsField As Boolean
            Get
                Dim kind = If(GetAttribute("type"), "text").ToLowerInvariant()
                Return {"input", "textarea", "select"}.Contains(TagName) AndAlso HasAttribute("name") AndAlso
                    Not {"submit", "button", "reset", "image"}.Contains(kind) AndAlso
                    (HasAttribute("checked") OrElse Not {"checkbox", "radio"}.Contains(kind))
            End Get
        End Property

        Public Function GetAttribute(name As String) As String
            Dim value As String = Nothing
            Values.TryGetValue(name, value)
            Return value
        End Function

        Public Function HasAttribute(name As String) As Boolean
            Return Values.ContainsKey(name)
        End Function

        Public Sub SetAttribute(name As String, value As String)
            Values(name) = value
        End Sub
    End Class
End Namespace
