''' <summary>
''' Groups a template's description, project file location and item type, filled by the
''' three-argument constructor.
''' </summary>
Public Class TemplateInfo
    Friend Description, ProjFileLoc, ItemType As String

    ''' <summary>
    ''' Leaves all three fields Nothing until set within the assembly.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal Description As String, ByVal FileLoc As String, ByVal Type As String)
        Me.Description = Description
        Me.ProjFileLoc = FileLoc
        Me.ItemType = Type
    End Sub
End Class
