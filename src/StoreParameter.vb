''' <summary>
''' Serializable holder for one named parameter: its name, type, size, value, description, caption
''' and direction. Each property only reads or writes its private field, with no checks or
''' conversion. The strings start as String.Empty rather than Nothing, ParamSize starts at 0 and
''' ParamValue at Nothing, so a fresh instance reads as empty text, zero size and no value.
''' ParamValue is typed Object, so it accepts any value and returns it as given, and callers must
''' cast it themselves. ParamType and ParamDirection are free text, not enums, so nothing restricts
''' which values they hold.
''' </summary>
<Serializable()> _
Public Class StoreParameter
    Private mv_strParamName As String = String.Empty
    Private mv_strParamType As String = String.Empty
    Private mv_intParamSize As Integer = 0
    Private mv_objParamValue As Object = Nothing
    Private mv_strParamDescription As String = String.Empty
    Private mv_strParamCaption As String = String.Empty
    Private mv_strParamDirection As String = String.Empty

    ''' <summary>
    ''' Tên tham số
    ''' </summary>
    Public Property ParamName() As String
        Get
            Return mv_strParamName
        End Get
        Set(ByVal value As String)
            mv_strParamName = value
        End Set
    End Property

    ''' <summary>
    ''' Kiểu dữ liệu tham số
    ''' </summary>
    Public Property ParamType() As String
        Get
            Return mv_strParamType
        End Get
        Set(ByVal value As String)
            mv_strParamType = value
        End Set
    End Property

    ''' <summary>
    ''' Độ dài tham số
    ''' </summary>
    Public Property ParamSize() As Integer
        Get
            Return mv_intParamSize
        End Get
        Set(ByVal value As Integer)
            mv_intParamSize = value
        End Set
    End Property

    ''' <summary>
    ''' Giá trị tham số
    ''' </summary>
    Public Property ParamValue() As Object
        Get
            Return mv_objParamValue
        End Get
        Set(ByVal value As Object)
            mv_objParamValue = value
        End Set
    End Property

    Public Property ParamDescription() As String
        Get
            Return mv_strParamDescription
        End Get
        Set(ByVal value As String)
            mv_strParamDescription = value
        End Set
    End Property

    Public Property ParamCaption() As String
        Get
            Return mv_strParamCaption
        End Get
        Set(ByVal value As String)
            mv_strParamCaption = value
        End Set
    End Property

    Public Property ParamDirection() As String
        Get
            Return mv_strParamDirection
        End Get
        Set(ByVal value As String)
            mv_strParamDirection = value
        End Set
    End Property
End Class
