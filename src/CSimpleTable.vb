''' <summary>
''' Type of CHTMLfile.SUMMARYtable. Nothing calls into it, so it holds no members.
''' </summary>
Public Class CSimpleTable
End Class
