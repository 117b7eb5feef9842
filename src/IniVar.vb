''' <summary>
''' Plain holder with public fields and no checks.
''' </summary>
Public Class IniVar
    ''' <summary>
    ''' Section that containts the variable
    ''' </summary>
    Public Section As String
    ''' <summary>
    ''' Variable name
    ''' </summary>
    Public VarName As String
    ''' <summary>
    ''' Variable value
    ''' </summary>
    Public Value As String

    ''' <summary>
    ''' Variable description
    ''' </summary>
    Public Desc As String

    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Public Visible As Boolean

    ''' <summary>
    ''' Icon of the variable
    ''' </summary>
    Public IconFullPath As String

    Public SectionIconPath As String

    ''' <summary>
    ''' Created empty with each instance, so options can be added without first checking for
    ''' Nothing.
    ''' </summary>
    Public ValueOptions As New List(Of String)

    Public Label As String

    ''' <summary>
    ''' Input mask (enabling input validation)
    ''' </summary>
    Public Mask As String

    ''' <summary>
    ''' For arrays: number of elements of the Array
    ''' </summary>
    Public ListCount As String

End Class
