''' <summary>
''' The change tracking of the header and the rows decides the "save changes?" prompt.
''' </summary>
Public Class ChangeTrackingTests

    <Fact>
    Public Sub Header_ChangedByTrackedFieldsOnly_ClearedBySavedAndOpen()
        ' Poradie and Storno are set without Changed turning True, while Charakter and Pzs get
        ' their constructor values back; the test expects only some fields to be tracked.
        Dim h As New Hospitalizacie3Header("N", New Date(2013, 9, 1), "24", "P12345", 1)
        h.Charakter = "N"
        h.Pzs = "P12345"
        h.Poradie = 2
        h.Storno = 1
        Assert.False(h.Changed)
        h.Datum = New Date(2013, 9, 2)
        Assert.True(h.Changed)
        ' Saved = False must not clear the flag; only Saved = True does.
        h.Saved = False
        Assert.True(h.Changed)
        h.Saved = True
        Assert.False(h.Changed)
        h.Poistovna = "25"
        Assert.True(h.Changed)
        ' Open loads a stored header, so it must end with Changed False and take the id it was
        ' given.
        h.Open(7, "A", New Date(2013, 9, 3), "24", "P12345", 0, 0, 3)
        Assert.False(h.Changed)
        Assert.Equal(7L, h.Id)
    End Sub

    <Fact>
    Public Sub BodyRow_ChangedByANewValueOrDate_NotByNothingToEmpty()
        Dim r As New Hospitalizacie3BodyRow
        ' Assigning empty text, zero, a row type and an id to a fresh row must not count as a
        ' change.
        r.Meno = ""
        r.Cena = 0
        r.TypRiadku = "H"
        r.Id = 5
        Assert.False(r.Changed)
        r.Datum = New Date(2013, 9, 2)
        Assert.True(r.Changed)
        r.Saved = True
        ' Clearing a date after a save is a change, unlike assigning empty values to a fresh row.
        r.Datum = Nothing
        Assert.True(r.Changed)
        r.Saved = True
        Assert.False(r.Changed)
        r.SzmMnozstvo = 2
        Assert.True(r.Changed)
        ' After Open, Changed must be False, SzmMnozstvo 2, and the row an SZM row rather than a
        ' hospitalisation row.
        r.Open(1, "001101", "X", True, "8001011234", False, "", "", "", "A", New Date(2013, 9, 1), "0930", "J04", "L", "A12345107", "", "", "", 0, "", "", Date.MinValue, "2,5", "", "S", Date.MinValue)
        Assert.False(r.Changed)
        Assert.Equal(2, r.SzmMnozstvo)
        Assert.True(r.IsSZM)
        Assert.False(r.IsHospi)
    End Sub

    <Fact>
    Public Sub BodyRows_AnyRowChanged()
        Dim rows As New Hospitalizacie3BodyRows
        Assert.False(rows.AnyRowChanged)
        ' A default row is not changed; one with Oddelenie set is, and removing it clears the
        ' result, so only rows still in the list count.
        rows.Add(New Hospitalizacie3BodyRow)
        Dim changed As New Hospitalizacie3BodyRow
        changed.Oddelenie = "001101"
        rows.Add(changed)
        Assert.True(rows.AnyRowChanged)
        rows.Remove(changed)
        Assert.False(rows.AnyRowChanged)
    End Sub

    <Fact>
    Public Sub DateTimePicker_MinValueBlanksAndADateRestoresTheFormat()
        Using p As New UIComponent.DateTimePicker
            p.Format = DateTimePickerFormat.Short
            ' MinValue blanks the picker through Custom format with a single space; a second blank
            ' then a real date must still restore Short, so the original format survives repeated
            ' blanks.
            p.Value = DateTime.MinValue
            Assert.Equal(DateTime.MinValue, p.Value)
            Assert.Equal(DateTimePickerFormat.Custom, p.Format)
            Assert.Equal(" ", p.CustomFormat)
            p.Value = DateTime.MinValue
            p.Value = New Date(2013, 9, 1)
            Assert.Equal(DateTimePickerFormat.Short, p.Format)
            Assert.Equal(New Date(2013, 9, 1), p.Value)
        End Using
    End Sub

End Class
