Namespace Passwordstate
    Public NotInheritable Class Common
        Private Shared ReadOnly IconFileTypes As String() = {"doc", "docx", "pdf", "ppt", "pptx", "txt", "xls", "xlsx", "zip"}

        ''' <summary>
        ''' The icon of a document's file type, chosen by the extension of its name in any case;
        ''' a name with no extension, or one without an icon of its own, gets the generic icon.
        ''' </summary>
        Public Shared Function ReturnFileTypeImage(fileName As String) As String
            Dim extension As String = If(Path.GetExtension(fileName), "").TrimStart("."c).ToLowerInvariant()
            Return "~/images/filetypes/" & If(IconFileTypes.Contains(extension), extension, "unknown") & ".png"
        End Function
    End Class
End Namespace
