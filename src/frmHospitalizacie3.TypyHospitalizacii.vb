' Builds the list of hospitalization types for the form from dsCombos table "TypyHospitalizacii",
' copying id and nazov into a new DataTable. Rows B, C and D are dropped when AllowedIC is "25",
' and names for ids N, U, P and A are replaced according to the record type selected in
' cmbTypRiadku.
Partial Public Class frmHospitalizacie3
    Inherits System.Windows.Forms.Form

    ''' <summary>Typy hospitalizácie</summary>
    Private Function LoadTypyHospitalizacii() As DataTable
        Dim dt As New DataTable()
        ' Columns are added without a type, so both hold String values.
        dt.Columns.Add("id")
        dt.Columns.Add("nazov")
        Dim include As Boolean
        For Each row As DataRow In dsCombos.Tables("TypyHospitalizacii").Rows
            ' Reset for each source row so an excluded row does not carry over to the next one.
            include = True
            If AllowedIC = "25" Then
                'ambulantne pripady B,C,D nie su povolene
                If row("id").ToString = "B" OrElse row("id").ToString = "C" OrElse row("id").ToString = "D" Then
                    include = False
                End If
            End If
            If include Then
                Dim r As DataRow = dt.NewRow()
                r("id") = row("id") 'default hodnota, nezavisle od typu zaznamu
                ' Read for every included row; cmbTypRiadku must have a selected value, since
                ' ToString on Nothing fails. Example: with "O" selected, id "U" gets "U -
                ' Uskutočnenie OHV", while id "P" keeps its source name.
                Dim typZaznamu As String = cmbTypRiadku.SelectedValue.ToString
                If typZaznamu = "H" Then
                    Select Case row("id").ToString
                        Case "N" : r("nazov") = "N - Naplánovanie (naplánovať hospitalizáciu)"
                        Case Else : r("nazov") = row("nazov")
                    End Select
                ElseIf typZaznamu = "O" Then
                    Select Case row("id").ToString
                        Case "N" : r("nazov") = "N - Naplánovanie (naplánovať OHV)"
                        Case "U" : r("nazov") = "U - Uskutočnenie OHV"
                        Case Else : r("nazov") = row("nazov")
                    End Select
                ElseIf typZaznamu = "S" Then
                    Select Case row("id").ToString
                        Case "N" : r("nazov") = "N - Naplánovanie (naplánovať ŠZM)"
                        Case "U" : r("nazov") = "U - Použitie ŠZM"
                        Case Else : r("nazov") = row("nazov")
                    End Select
                ElseIf typZaznamu = "J" Then
                    Select Case row("id").ToString
                        Case "N" : r("nazov") = "N - Naplánovanie (naplánovať JZS)"
                        Case "U" : r("nazov") = "U - Uskutočnenie JZS"
                        Case Else : r("nazov") = row("nazov")
                    End Select
                ElseIf typZaznamu = "V" Then
                    Select Case row("id").ToString
                        Case "N" : r("nazov") = "N - Naplánovanie (naplánovať výkon)"
                        Case "P" : r("nazov") = "P - Plánované uskutočnenie výkonu"
                        Case "A" : r("nazov") = "A - Akútne uskutočnenie výkonu"
                        Case Else : r("nazov") = row("nazov")
                    End Select
                Else
                    ' Any other record type keeps every source name unchanged.
                    r("nazov") = row("nazov")
                End If
                dt.Rows.Add(r)
            End If
        Next
        ' Rows keep the source table's order, minus the excluded ones.
        Return dt
    End Function

End Class
