Namespace UIComponent
Public Class DateTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    ' hier werden die Standardwerte gespeichert...
    Private oldFormat As DateTimePickerFormat = DateTimePickerFormat.[Long]
    Private oldCustomFormat As String = Nothing
    'Wir brauchen ein Flag für den Status
    Public bIsNull As Boolean = False


    Public Sub DoNothing()

    End Sub

    Public Shadows Property Value() As DateTime
        Get
            If bIsNull = True Then
                ' MinValue stands for the empty state; the base value still holds the last shown
                ' date.
                Return DateTime.MinValue
            Else
                Return MyBase.Value
            End If
        End Get
        Set(ByVal value As DateTime)
            'Falls der gesetzte Wert eine Null ist
            If value = DateTime.MinValue Then
                'wenn das Format noch das normale ist, merken wir uns die Werte...
                If bIsNull = False Then
                    ' Only saved on the first blanking, so a second MinValue does not overwrite
                    ' the saved format with the blank one.
                    oldFormat = Format
                    oldCustomFormat = CustomFormat
                    bIsNull = True
                End If
                Format = DateTimePickerFormat.Custom
                ' A single space makes the field look empty. MinValue never reaches the base
                ' value, since the base picker rejects dates before its MinDate.
                CustomFormat = " "
                ' Mono's picker does not repaint when only CustomFormat changes.
                Invalidate()
            Else
                If bIsNull = True Then
                    Format = oldFormat
                    CustomFormat = oldCustomFormat
                    bIsNull = False
                End If
                MyBase.Value = value
            End If
        End Set
    End Property

    Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
        If Control.MouseButtons = System.Windows.Forms.MouseButtons.None Then
            If bIsNull = True Then
                ' Der Scheiss Dialog interpretiert einen Klick in die Jahreszahl
                ' (also Hoch- und Runterschieben auf MouseUp!
                If Value.ToString("yyyyMMdd") IsNot Nothing Then
                    Format = DateTimePickerFormat.Custom
                    CustomFormat = "dd.MM.yyyy"
                Else
                    Format = oldFormat
                    CustomFormat = oldCustomFormat
                End If
                ' Picking a date ends the empty state.
                bIsNull = False
            Else
                Format = DateTimePickerFormat.Custom
                CustomFormat = "dd.MM.yyyy"
            End If
        Else
            Format = DateTimePickerFormat.Custom
            CustomFormat = "dd.MM.yyyy"
        End If

        MyBase.OnCloseUp(eventargs)
    End Sub

    ' Mono's picker raises no CloseUp: there a date picked in the calendar ends the empty state.
    Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
        If bIsNull = True Then
            Format = DateTimePickerFormat.Custom
            CustomFormat = "dd.MM.yyyy"
            bIsNull = False
        End If
        MyBase.OnValueChanged(eventargs)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)

        If e.KeyCode = Keys.[Delete] Or e.KeyCode = Keys.Back Then
            ' Goes through the shadowed Value, so the format is saved and the field blanked.
            Value = DateTime.MinValue
        End If
    End Sub

End Class
End Namespace
