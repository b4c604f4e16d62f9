' Holds one editable row of hospitalisation-related data, plus a typed collection of such rows
' that can report whether any has unsaved edits. Each public setter except Id and Saved compares
' the new value with the stored one and raises a shared dirty flag only on a real difference. Open
' loads every field at once and then clears both the dirty and saved flags, so a freshly loaded
' row reads as unchanged. The row kind held in TypRiadku drives the read-only IsHospi, IsSZM,
' IsOHV, IsJZS and IsVykon checks. Setting Saved to True clears the dirty flag, and AnyRowChanged
' on the collection scans rows for that flag.
Option Strict On
Imports System

''' <summary>
''' A row built with New starts clean, with TypRiadku "H", so IsHospi is True until another row kind
''' is assigned.
''' </summary>
Public Class Hospitalizacie3BodyRow
    Private _id As Int64 = 0
    Private _oddelenie, _meno As String
    Private _isSR As Boolean = True
    Private _cislo_poistenca As String
    Private _isEU As Boolean
    Private _idEU As String
    Private _statEU As String
    Private _sexEU As String
    Private _typHospitalizacie As String = "N"
    Private _dgn As String
    Private _datum As Date? = Nothing
    Private _cas As String = "0000"
    Private _typOdosielatela As String = "X"
    ' type of sender "Cislo_odosielajuceho"	 
    Private _kodOdosielatela As String
    Private _dovodUkonceniaKod As String = "" 'Dovod Ukoncenia
    Private _dovodUkonceniaOdbornost As String = "" 'Dovod ukoncenia/premestenia ODBORNOST

    ' Title "Dovod_premiestnenia"	String	Not null 
    Private _poznamka As String

    ' Title "Poznamka"	String	 
    Private _cena As Double = 0
    ' Title "Cena"	String	Not null 
    Private _szmKatalogoveCislo As String = ""
    ' Title "katalogove_cislo"	String	Not null 
    Private _szmDovod As String = "" ' "-", "2akt"	 
    Private _szmDatumPouzitia As Date? = Nothing
    Private _szmMnozstvo As Integer = 0
    Private _DarcaKrvi As String = "0"
    Private _TypRiadku As String = "H"
    '	'H' = Hospitalizacia, 'O' = Ochrana Hraníc Verejného zdravia (izby a zamestnanci),'J' Jednotka zdravotnickej starostlivosti, 'S' = spotrebny material 

    Private _DatumCL As Date? = Nothing 'datum pro VCL
    ''' <summary>
    ''' _changed is raised by every property setter except Id and Saved; _saved is written only by
    ''' the Saved setter and by Open.
    ''' </summary>
    Private _changed As Boolean = False, _saved As Boolean = False

    ''' <summary>
    ''' Assigning Id never marks the row changed, so storing a key after an insert leaves Changed as
    ''' it was.
    ''' </summary>
    Public Property Id As Int64
        Get
            Return _id
        End Get
        Set(value As Int64)
            _id = value
        End Set
    End Property
    Public Property Oddelenie As String
        Get
            Return _oddelenie
        End Get
        Set(value As String)
            ' VB string <> treats Nothing and "" as equal, so setting "" on a field that is still
            ' Nothing, or the reverse, does not mark the row changed; the other string setters
            ' behave the same way.
            If value <> _oddelenie Then _changed = True
            _oddelenie = value
        End Set
    End Property
    Public Property Meno As String
        Get
            Return _meno
        End Get
        Set(value As String)
            If value <> _meno Then _changed = True
            _meno = value
        End Set
    End Property
    Public Property IsSR As Boolean
        Get
            Return _isSR
        End Get
        Set(value As Boolean)
            If value <> _isSR Then _changed = True
            _isSR = value
        End Set
    End Property
    Public Property CisloPoistenca() As String
        Get
            Return _cislo_poistenca
        End Get
        Set(value As String)
            If value <> _cislo_poistenca Then _changed = True
            _cislo_poistenca = value
        End Set
    End Property
    Public Property IsEU As Boolean
        Get
            Return _isEU
        End Get
        Set(value As Boolean)
            If value <> _isEU Then _changed = True
            _isEU = value
        End Set
    End Property
    Public Property idEU As String
        Get
            Return _idEU
        End Get
        Set(value As String)
            If value <> _idEU Then _changed = True
            _idEU = value
        End Set
    End Property
    Public Property StatEU As String
        Get
            Return _statEU
        End Get
        Set(value As String)
            If value <> _statEU Then _changed = True
            _statEU = value
        End Set
    End Property
    Public Property SexEU As String
        Get
            Return _sexEU
        End Get
        Set(value As String)
            If value <> _sexEU Then _changed = True
            _sexEU = value
        End Set
    End Property
    Public Property TypHospitalizacie() As String
        Get
            Return _typHospitalizacie
        End Get
        Set(value As String)
            If value <> _typHospitalizacie Then _changed = True
            _typHospitalizacie = value
        End Set
    End Property

    Public Property Dgn() As String
        Get
            Return _dgn
        End Get
        Set(value As String)
            If value <> _dgn Then _changed = True
            _dgn = value
        End Set
    End Property
    Public Property Datum() As Date?
        Get
            Return _datum
        End Get
        Set(value As Date?)
            ' Nullable.Equals also compares with Nothing, where the lifted <> gives Nothing: setting a
            ' date on a row that had none, or clearing it, is a change too.
            If Not Nullable.Equals(value, _datum) Then _changed = True
            _datum = value
        End Set
    End Property
    Public Property Cas() As String
        Get
            Return _cas
        End Get
        Set(value As String)
            If value <> _cas Then _changed = True
            _cas = value
        End Set
    End Property
    ''' <summary>
    ''' The match is exact, so a TypRiadku of Nothing, "" or a lowercase "h" makes this False.
    ''' </summary>
    Public ReadOnly Property IsHospi() As Boolean
        Get
            If _TypRiadku = "H" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    Public Property TypOdosielatela() As String
        Get
            Return _typOdosielatela
        End Get
        Set(value As String)
            If value <> _typOdosielatela Then _changed = True
            _typOdosielatela = value
        End Set
    End Property

    Public Property KodOdosielatela() As String
        Get
            Return _kodOdosielatela
        End Get
        Set(value As String)
            If value <> _kodOdosielatela Then _changed = True
            _kodOdosielatela = value
        End Set
    End Property
    Public Property DovodUkonceniaKod() As String
        Get
            Return _dovodUkonceniaKod
        End Get
        Set(value As String)
            If value <> _dovodUkonceniaKod Then _changed = True
            _dovodUkonceniaKod = value
        End Set
    End Property
    Public Property DovodUkonceniaOdbornost() As String
        Get
            Return _dovodUkonceniaOdbornost
        End Get
        Set(value As String)
            If value <> _dovodUkonceniaOdbornost Then _changed = True
            _dovodUkonceniaOdbornost = value
        End Set
    End Property
    Public Property Poznamka() As String
        Get
            Return _poznamka
        End Get
        Set(value As String)
            If value <> _poznamka Then _changed = True
            _poznamka = value
        End Set
    End Property

    Public ReadOnly Property IsSZM() As Boolean
        Get
            If _TypRiadku = "S" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    Public ReadOnly Property IsOHV() As Boolean
        Get
            If _TypRiadku = "O" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    Public ReadOnly Property IsJZS() As Boolean
        Get
            If _TypRiadku = "J" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' "V" is not among the kinds listed in the TypRiadku comment, but this check treats it as a
    ''' row kind of its own.
    ''' </summary>
    Public ReadOnly Property IsVykon() As Boolean
        Get
            If _TypRiadku = "V" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Any different Double, even one differing only by rounding, counts as a change here.
    ''' </summary>
    Public Property Cena() As Double
        Get
            Return _cena
        End Get
        Set(value As Double)
            If value <> _cena Then _changed = True
            _cena = value
        End Set
    End Property
    Public Property SzmMnozstvo() As Integer
        '  Mnozstvo in SZM
        Get
            Return _szmMnozstvo
        End Get
        Set(value As Integer)
            If value <> _szmMnozstvo Then _changed = True
            _szmMnozstvo = value
        End Set
    End Property
    Public Property SzmKatalogoveCislo() As String
        Get
            Return _szmKatalogoveCislo
        End Get
        Set(value As String)
            If value <> _szmKatalogoveCislo Then _changed = True
            _szmKatalogoveCislo = value
        End Set
    End Property
    Public Property SzmDatumPouzitia() As Date?
        Get
            Return _szmDatumPouzitia
        End Get
        Set(value As Date?)
            If Not Nullable.Equals(value, _szmDatumPouzitia) Then _changed = True
            _szmDatumPouzitia = value
        End Set
    End Property
    Public Property SzmDovod() As String
        Get
            Return _szmDovod
        End Get
        Set(value As String)
            If value <> _szmDovod Then _changed = True
            _szmDovod = value
        End Set
    End Property

    Public Property DarcaKrvi() As String
        Get
            Return _DarcaKrvi
        End Get
        Set(value As String)
            If value <> _DarcaKrvi Then _changed = True
            _DarcaKrvi = value
        End Set
    End Property
    ''' <summary>
    ''' Changing the row kind moves which Is* property returns True: for example "S" makes IsSZM
    ''' True and IsHospi False, and any value other than H, S, O, J or V makes all five False.
    ''' </summary>
    Public Property TypRiadku() As String
        '	'H' = Hospitalizacia, 'O' = Ochrana Hraníc Verejného zdravia (izby a zamestnanci),'J' Jednotka zdravotnickej starostlivosti, 'S' = spotrebny material 
        Get
            Return _TypRiadku
        End Get
        Set(value As String)
            If value <> _TypRiadku Then _changed = True
            _TypRiadku = value
        End Set
    End Property
    Public Property DatumCL() As Date?
        'datum pro VCL
        Get
            Return _DatumCL
        End Get
        Set(value As Date?)
            If Not Nullable.Equals(value, _DatumCL) Then _changed = True
            _DatumCL = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only from outside; it is cleared only by Open or by setting Saved to True.
    ''' </summary>
    Public ReadOnly Property Changed() As Boolean
        Get
            Return _changed
        End Get
    End Property
    ''' <summary>
    ''' Setting True clears Changed, but setting False leaves Changed untouched. An edit made after
    ''' saving raises Changed again while Saved stays True until it is reset.
    ''' </summary>
    Public Property Saved() As Boolean
        Get
            Return _saved
        End Get
        Set(value As Boolean)
            _saved = value
            If _saved Then _changed = False
        End Set
    End Property
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Open writes the fields directly instead of going through the setters, so loading never
    ''' raises the dirty flag. Because the three date parameters are non-nullable, Datum,
    ''' SzmDatumPouzitia and DatumCL always have a value after Open, even though the properties
    ''' accept Nothing.
    ''' </summary>
    Public Sub Open(pID As Int64, pOddelenie As String, pMeno As String, pIsSR As Boolean, pCisloPoistenca As String, pIsEU As Boolean, pEUID As String, pEUstat As String, pEUsex As String, pTypHospitalizacie As String, pDatum As Date, pCas As String, pDGN As String, pTypodosielatela As String, pKodOdosielatela As String, pDovodUkonceniaKod As String, pDovodUkonceniaOdbornost As String, pPoznamka As String, pCena As Double, pSzmKatalogoveCislo As String, pSzmDovod As String, pSzmDatumPouzitia As Date, pSzmMnozstvo As String, pDarcaKrvi As String, pTypRiadku As String, pDatumCL As Date)
        _id = pID
        _oddelenie = pOddelenie
        _meno = pMeno
        _isSR = pIsSR
        _cislo_poistenca = pCisloPoistenca
        _isEU = pIsEU
        _idEU = pEUID
        _statEU = pEUstat
        _sexEU = pEUsex
        _typHospitalizacie = pTypHospitalizacie
        _datum = pDatum
        _cas = pCas
        _dgn = pDGN
        _typOdosielatela = pTypodosielatela
        _kodOdosielatela = pKodOdosielatela
        _dovodUkonceniaKod = pDovodUkonceniaKod
        _dovodUkonceniaOdbornost = pDovodUkonceniaOdbornost
        _poznamka = pPoznamka
        _cena = pCena
        _szmKatalogoveCislo = pSzmKatalogoveCislo
        _szmDovod = pSzmDovod
        _szmDatumPouzitia = pSzmDatumPouzitia
        ' The quantity arrives as text and is converted here. For example, "3" gives 3 and "2.5"
        ' gives 2 because CInt rounds halves to even. Empty or non-numeric text throws
        ' InvalidCastException, leaving every field assigned above already overwritten while the
        ' flags below keep their old values.
        _szmMnozstvo = CInt(pSzmMnozstvo)
        _DarcaKrvi = pDarcaKrvi
        _TypRiadku = pTypRiadku
        _DatumCL = pDatumCL
        ' Both flags are cleared last, so the row reads as loaded and unedited regardless of its
        ' previous state.
        _changed = False
        _saved = False
    End Sub
End Class
' Collection of rows
Public Class Hospitalizacie3BodyRows
    Inherits CollectionBase

    ''' <summary>
    ''' The index must lie between 0 and Count - 1. The getter casts the stored object back to a
    ''' row.
    ''' </summary>
    Default Public Property Item(index As Int32) As Hospitalizacie3BodyRow

        Get
            Return CType(List(index), Hospitalizacie3BodyRow)
        End Get
        Set(value As Hospitalizacie3BodyRow)
            ' Replacing an entry does not touch either the old or the new row's flags.
            List(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the zero-based position at which the row was appended, which equals Count - 1 after
    ''' the call.
    ''' </summary>
    Public Function Add(value As Hospitalizacie3BodyRow) As Int32
        Return (List.Add(value))
    End Function 'Add
    Public Function IndexOf(value As Hospitalizacie3BodyRow) As Int32
        Return (List.IndexOf(value))
    End Function 'IndexOf
    Public Sub Insert(index As Int32, value As Hospitalizacie3BodyRow)
        List.Insert(index, value)
    End Sub 'Insert
    Public Sub Remove(value As Hospitalizacie3BodyRow)
        List.Remove(value)
    End Sub 'Remove

    Public Function Contains(value As Hospitalizacie3BodyRow) As Boolean
        Return (List.Contains(value))
    End Function 'Contains

    ''' <summary>
    ''' Returns False for an empty collection and stops at the first row whose Changed is True. Rows
    ''' whose Saved was set to True count as unchanged unless they were edited again afterwards.
    ''' </summary>
    Public Function AnyRowChanged() As Boolean
        ' The counters are Int64, but CInt narrows each one back to Int32 to index the underlying
        ' list.
        Dim cnt, i As Int64
        cnt = List.Count
        i = 0
        ' Assigning to the function name sets its return value, so the loop only has to switch it
        ' to True on a hit.
        AnyRowChanged = False
        For i = 0 To cnt - 1
            If CType(List(CInt(i)), Hospitalizacie3BodyRow).Changed Then
                AnyRowChanged = True
                Exit For
            End If
        Next i
    End Function

End Class
