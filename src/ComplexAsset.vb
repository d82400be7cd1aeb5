''' <summary>
''' Holds five text values for one asset: name, description, category, media and year. The
''' constructor sets them in one step, and they are read back only through matching read-only
''' properties. No member here changes them later. Values are stored exactly as passed, with no
''' checks, so null or empty strings are kept, and the year is never parsed as a number.
''' </summary>
Public Class ComplexAsset
    Private Name As String
    Private Description As String
    Private Category As String
    Private Media As String
    Private Year As String

    Public Sub New(ByVal Nm As String, ByVal Desc As String, ByVal Cat As String, ByVal Media As String, ByVal Year As String)
        Me.Name = Nm
        Me.Description = Desc
        Me.Category = Cat
        Me.Media = Media
        Me.Year = Year
    End Sub

    Public ReadOnly Property GetName() As String
        Get
            Return Me.Name
        End Get
    End Property

    Public ReadOnly Property GetDescription() As String
        Get
            Return Me.Description
        End Get
    End Property

    Public ReadOnly Property GetCategory() As String
        Get
            Return Me.Category
        End Get
    End Property

    Public ReadOnly Property GetMedia() As String
        Get
            Return Me.Media
        End Get
    End Property

    Public ReadOnly Property GetYear() As String
        Get
            Return Me.Year
        End Get
    End Property

End Class
