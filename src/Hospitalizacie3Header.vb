''' <summary>
''' Declares an empty class that has no members or behavior of its own.
''' </summary>
Public Class Hospitalizacie3Header
    Private _id As Long
    Private _charakter As String
    Private _datum As Date
    Private _poistovna As String
    Private _pzs As String
    Private _uzavreta As Short
    Private _storno As Short
    ''' <summary>
    ''' Only the constructor, Open, or Saved set to True clear this flag; once raised by a setter,
    ''' it stays raised.
    ''' </summary>
    Private _changed As Boolean
    Private _saved As Boolean
    Private _poradie As Short

    Public Property Id() As Long
        Get
            Return _id
        End Get
        Set(ByVal Value As Long)
            _id = Value
        End Set
    End Property

    Public Property Charakter() As String
        Get
            Return _charakter
        End Get
        Set(ByVal Value As String)
            ' Reassigning equal text leaves Changed untouched; under VB string comparison, Nothing
            ' and an empty string are equal, so switching between them does not count as a change.
            If Value <> _charakter Then
                _changed = True
            End If
            _charakter = Value
        End Set
    End Property

    Public Property Datum() As Date
        Get
            Return _datum
        End Get
        Set(ByVal Value As Date)
            ' For example, assigning the same date twice raises the flag at most once, on the
            ' first differing value.
            If Value <> _datum Then
                _changed = True
            End If
            _datum = Value
        End Set
    End Property

    Public Property Poistovna() As String
        Get
            Return _poistovna
        End Get
        Set(ByVal Value As String)
            If Value <> _poistovna Then
                _changed = True
            End If
            _poistovna = Value
        End Set
    End Property

    Public Property Pzs() As String
        Get
            Return _pzs
        End Get
        Set(ByVal Value As String)
            If Value <> _pzs Then
                _changed = True
            End If
            _pzs = Value
        End Set
    End Property
    Public Property Uzavreta() As Short
        Get
            Return _uzavreta
        End Get
        Set(ByVal Value As Short)
            _uzavreta = Value
        End Set
    End Property
    Public Property Storno() As Short
        Get
            Return _storno
        End Get
        Set(ByVal Value As Short)
            _storno = Value
        End Set
    End Property
    Public Property Poradie() As Short
        Get
            Return _poradie
        End Get
        Set(ByVal Value As Short)
            _poradie = Value
        End Set
    End Property

    Public ReadOnly Property Changed() As Boolean
        Get
            Return _changed
        End Get
    End Property

    Public Property Saved() As Boolean
        Get
            Return _saved
        End Get
        Set(ByVal Value As Boolean)
            _saved = Value
            ' Setting Saved to False leaves Changed as it was, so a pending change is not lost.
            If _saved Then
                _changed = False
            End If
        End Set
    End Property

    Public Sub New()
    End Sub
    Public Sub New(ByVal pCharakter As String, ByVal pDatum As Date, ByVal pPoistovna As String, ByVal pPZS As String, ByVal pPoradie As Short)

        ' An Id of 0 marks a record that has not yet come from Open with a real identifier.
        _id = 0
        _charakter = pCharakter
        _poistovna = pPoistovna
        _datum = pDatum
        _pzs = pPZS
        _uzavreta = 0 'false
        _storno = 0  'false
        _changed = False
        _saved = False
        _poradie = pPoradie
    End Sub

    Public Sub Open(ByVal pID As Long, ByVal pCharakter As String, ByVal pDatum As Date, ByVal pPoistovna As String, ByVal pPZS As String, ByVal pUzavreta As Short, ByVal pStorno As Short, ByVal pPoradie As Short)
        ' Loading counts as unchanged, so Changed afterwards reflects only edits made after Open.
        _id = pID
        _charakter = pCharakter
        _poistovna = pPoistovna
        _datum = pDatum
        _pzs = pPZS
        _uzavreta = pUzavreta
        _storno = pStorno
        _changed = False
        _saved = False
        _poradie = pPoradie
    End Sub
End Class
