' Holds a shared stylesheet string and a container of public fields that describe an HTML output
' file: the names of the output, template and body files, a table-of-contents string, a summary
' table, three heading counters, and section and paper settings. Neither constructor sets
' anything, so every field starts at its default (Nothing, 0 or False) and callers must fill in
' the fields before reading them.
Imports AXLtest2.Cisco_AXL

''' <summary>
''' Serves only as the holder of css, read as Cdeposit.css. Because vbCrLf and vbTab are constants,
''' the whole text is a constant expression: it is joined at compile time and inlined into each
''' caller. Its lines end in CRLF, and some declarations are separated by tabs. It styles body text
''' at 12px Arial, makes links blue with an underline only on hover, makes headermain links red and
''' bold, and sets H1 at 17px and H2 at 15px.
''' </summary>
Public Class Cdeposit

    'Variables de tipo const son visibles para todo el proyecto
    Public Const css = "/* (c) J.Doe Example Corp. July 2007 */" & vbCrLf & _
        "html, body{" & vbCrLf & _
        vbTab & "background-color: white;" & vbCrLf & _
        vbTab & "color: #000000;" & vbCrLf & _
        vbTab & "margin: 0px;" & vbCrLf & _
        vbTab & "padding: 0px;" & vbCrLf & _
        vbTab & "font-family: arial,sans-serif;" & vbCrLf & _
        vbTab & "font-size: 12px;" & vbCrLf & _
        vbTab & "line-height: 12px;" & vbCrLf & _
        vbTab & "color: 333333;" & vbCrLf & _
        vbTab & "font-weight: normal;" & vbCrLf & _
        vbTab & "padding-left: 5px" & vbCrLf & _
        "}" & vbCrLf & _
        "p {" & vbTab & "margin-bottom: 0px;" & vbTab & "margin: 0px;}" & vbCrLf & _
        "div{margin" & vbTab & ": 3px;" & vbTab & "padding" & vbTab & ": 3px;}" & vbCrLf & _
        "/* all links */" & vbCrLf & _
        "a:link {text-decoration : none;" & vbTab & "color:#0000FF}" & vbCrLf & _
        "a:visited {" & vbTab & "text-decoration : none;" & vbTab & "color:#0000FF}" & vbCrLf & _
        "a:hover {text-decoration : underline;color:#0000FF}" & vbCrLf & _
        "a:active {" & vbTab & "text-decoration : none;" & vbTab & "color:#0000FF}" & vbCrLf & _
        "/* Bold links */" & vbCrLf & _
        ".a.link.headermain { " & vbCrLf & _
        vbTab & "font-size: 19px;" & vbCrLf & _
        vbTab & "line-height: 19px;" & vbCrLf & _
        vbTab & "color:#FF0000;" & vbCrLf & _
        vbTab & "font-weight: bold;" & vbCrLf & _
        vbTab & "text-decoration : none;" & vbCrLf & _
        "} " & vbCrLf & _
        "a:visited.headermain { " & vbCrLf & _
        vbTab & "font-size: 14px;" & vbCrLf & _
        vbTab & "line-height: 14px;" & vbCrLf & _
        vbTab & "color:#FF0000;" & vbCrLf & _
        vbTab & "font-weight: bold;" & vbCrLf & _
        vbTab & "text-decoration : none;" & vbCrLf & _
        "} " & vbCrLf & _
        "a:active.headermain { " & vbCrLf & _
        vbTab & "font-size: 14px;" & vbCrLf & _
        vbTab & "line-height: 14px;" & vbCrLf & _
        vbTab & "color:#FF0000;" & vbCrLf & _
        vbTab & "font-weight: bold;" & vbCrLf & _
        vbTab & "text-decoration : none;" & vbCrLf & _
        "} " & vbCrLf & _
        "a:hover.headermain { " & vbCrLf & _
        vbTab & "font-size: 14px;" & vbCrLf & _
        vbTab & "line-height: 14px;" & vbCrLf & _
        vbTab & "color:#FF0000;" & vbCrLf & _
        vbTab & "font-weight: bold;" & vbCrLf & _
        vbTab & "text-decoration : underline;" & vbCrLf & _
        "} " & vbCrLf & _
        "H1 {font-family: sans-serif; font-size: 17px;font-variant: small-caps; padding-left: 0px; margin-bottom: 0px; margin-top: 15px; padding-top: 5;}" & vbCrLf & _
        "H2 {font-family: sans-serif; font-size: 15px; padding-left: 0px; margin-bottom: 0px; margin-top: 15px; padding-top: 5;}" & vbCrLf

End Class

''' <summary>
''' Plain data with no logic of its own; no member of the class reads or combines these fields.
''' </summary>
Public Class CHTMLfile

    Public filename_HTML As String
    Public filename_HTML_Template As String
    Public filename_Body As String
    Public TOChtml As String
    Public SUMMARYtable As CSimpleTable
    ''' <summary>
    ''' The three heading counters are independent integers that start at 0; nothing in this class
    ''' increments or resets them.
    ''' </summary>
    Public HeaderNumber_1 As Integer
    Public HeaderNumber_2 As Integer
    Public HeaderNumber_3 As Integer
    Private Linecount As Boolean
    Public inWordSection As Integer
    ''' <summary>
    ''' Declared without an As clause, so the field is typed Object, can hold any value and starts
    ''' as Nothing.
    ''' </summary>
    Public WordSectionStyle
    Public SectionNo As Integer
    Public PaperFormat As Short

    ''' <summary>
    ''' Neither parameter is stored, so New("x") and New("x", "h2") produce the same object as
    ''' New(); balise only defaults to "h1" for callers that omit it.
    ''' </summary>
    Public Sub New(ByVal item As String, Optional ByVal balise As String = "h1")

    End Sub

    Public Sub New()

    End Sub

End Class
