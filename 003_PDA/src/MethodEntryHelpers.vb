' Declares an enumeration of form states and two small holder classes for entry forms.
' NameValuePair carries a named value together with a null flag and an optional DataRow, and is
' visible only inside this module. ComboItem keeps a stored value apart from the text shown for
' it.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
''' <summary>
''' Performs the typical tasks of a data entry form.
''' </summary>
Public Module MethodEntryHelpers
#Region "Enumerations"
    ''' <summary>
    ''' Keeps track of the curent status of the form.
    ''' </summary>
    Public Enum modes
        ''' <summary>
        ''' Numbering starts at 1, so a variable of this type left at its default of zero matches no
        ''' named mode.
        ''' </summary>
        Adding = 1
        Editing = 2
        Viewing = 3
    End Enum
#End Region
#Region "Classes"
    Private Class NameValuePair
        ''' <summary>
        ''' Null is False when omitted; Row is not set here and stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New(ByVal Name As String, ByVal value As Object, Optional ByVal Null As Boolean = False)
            _Name = Name
            _Value = value
            _Null = Null
        End Sub
        Private _Name As String
        Private _Value As Object
        Public Property Name() As String
            Get
                Return _Name
            End Get
            Set(ByVal value As String)
                _Name = value
            End Set
        End Property
        Public Property Value() As Object
            Get
                Return _Value
            End Get
            Set(ByVal value As Object)
                _Value = value
            End Set
        End Property
        Private _Row As DataRow
        Public Property Row() As DataRow
            Get
                Return _Row
            End Get
            Set(ByVal value As DataRow)
                _Row = value
            End Set
        End Property
        ''' <summary>
        ''' The constructor always overwrites this initial False with its own argument.
        ''' </summary>
        Private _Null As Boolean = False
        Public Property Null() As Boolean
            Get
                Return _Null
            End Get
            Set(ByVal value As Boolean)
                _Null = value
            End Set
        End Property
        ''' <summary>
        ''' Returning the name means string conversion, including list display, shows the pair by
        ''' name rather than by type.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return _Name
        End Function
    End Class
    Public Class ComboItem

        ''' <summary>
        ''' The value comes before its display text in the argument order.
        ''' </summary>
        Public Sub New(ByVal Value As Object, ByVal Text As String)
            myValue = Value
            myText = Text
        End Sub
        Private myValue As Object
        Private myText As String
        Public Property Value() As Object
            Get
                Return myValue
            End Get
            Set(ByVal value As Object)
                myValue = value
            End Set
        End Property
        Public Property Text() As String
            Get
                Return myText
            End Get
            Set(ByVal value As String)
                myText = value
            End Set
        End Property
    End Class
#End Region

End Module
