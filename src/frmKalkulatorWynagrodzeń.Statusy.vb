' Adapts the salary form to one of four special statuses (student, two board-member variants,
' managerial contract) and then recalculates. One handler serves all four boxes. It first reduces
' their states to a single code by priority, then applies the control changes for that code, and
' calls Wylicz on every path. Whenever it clears the sickness-pay box it also zeroes the
' dblWynagrodzenieChorobowe field, so the two stay in step.
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

#Region "  Obsługa zmiany statutu niektórych osób"

    Private Sub chbStudent_CheckedChanged(sender As Object, e As EventArgs) Handles chbStudent.CheckedChanged, chbCzlonekZarzaduOgolne.CheckedChanged, chbCzlonekZarzaduRyczalt.CheckedChanged, chbKontraktMenedzerski.CheckedChanged
        Dim chb As Integer

        ' Select Case True takes the first matching Case, so this order is a priority. With
        ' chbStudent and chbCzlonekZarzaduRyczalt both ticked, chb is 1 and only the student
        ' settings apply. The handler also runs on unchecking, so clearing one box while another
        ' stays ticked gives the remaining box's code.
        Select Case True
            Case chbStudent.Checked = True
                chb = 1
            Case chbCzlonekZarzaduOgolne.Checked = True
                chb = 2
            Case chbCzlonekZarzaduRyczalt.Checked = True
                chb = 3
            Case chbKontraktMenedzerski.Checked = True
                chb = 4
            Case Else
                chb = 0
        End Select

        Select Case chb
            Case 0
                '  Wszystkie checkboxy nie zaznaczone, odblokowanie checkboxów:
                If rdbPraca.Checked = True Then
                    ' Switching to rdbODzielo and back raises CheckedChanged on the radio buttons,
                    ' which setting an already checked button to True would not.
                    rdbODzielo.Checked = True
                    rdbPraca.Checked = True
                End If

                If rdbCywilnoprawna.Checked = True Then
                    rdbODzielo.Checked = True
                    rdbCywilnoprawna.Checked = True
                End If

                ' Restores the label that codes 2 to 4 replace, and releases the flat-rate flag
                ' and the over-26 option that other codes force or lock.
                rdbPraca.Text = "o pracę"
                chbRozliczenieRyczaltowe.Checked = False
                rdbPonad26.Enabled = True
            Case 1
                '  CHB Studenta
                If chbStudent.Checked = True Then
                    chbEmerytalneRentowe.Checked = False
                    chbChorobowe.Checked = False
                    chbZdrowotne.Checked = False

                    chbEmerytalneRentowe.Enabled = False
                    chbChorobowe.Enabled = False
                    chbZdrowotne.Enabled = False

                    ' A student is forced into the under-26 group, and the over-26 option stays
                    ' locked until code 0 re-enables it.
                    rdbDo26.Checked = True
                    rdbPonad26.Enabled = False
                Else
                End If
            Case 2
                '  Członek Zarzadu Nie Ryczałt
                If chbCzlonekZarzaduOgolne.Checked = True Then
                    rdbPraca.Text = "powołanie"
                    txtWynagrodzenieChorobowe.Enabled = False
                    ' Resetting both the box and the field keeps the stored value from holding a
                    ' figure the user no longer sees.
                    txtWynagrodzenieChorobowe.Clear()
                    dblWynagrodzenieChorobowe = 0
                    ' Locking the other management statuses stops them being ticked alongside this
                    ' one.
                    chbCzlonekZarzaduRyczalt.Enabled = False
                    chbKontraktMenedzerski.Enabled = False
                    chbEmerytalneRentowe.Checked = False
                    chbChorobowe.Checked = False
                    chbZdrowotne.Checked = False

                    chbEmerytalneRentowe.Enabled = False
                    chbChorobowe.Enabled = False
                    chbZdrowotne.Enabled = False

                    rdbPonad26.Checked = True

                    rdbDo26.Enabled = False

                    rdbMiejscowy.Checked = True
                    rdbZamiejscowy.Enabled = False
                    rdbBrak.Enabled = False

                    chbKwotaZmniejszająca.Checked = False
                    chbKwotaZmniejszająca.Enabled = False
                    chbPPK.Checked = False
                    chbPPK.Enabled = False
                Else
                End If
            Case 3
                '  Członek Zarządu Ryczałt
                If chbCzlonekZarzaduRyczalt.Checked = True Then
                    rdbPraca.Text = "powołanie"
                    chbCzlonekZarzaduOgolne.Enabled = False
                    chbKontraktMenedzerski.Enabled = False
                    chbEmerytalneRentowe.Checked = False
                    chbChorobowe.Checked = False
                    chbZdrowotne.Checked = False

                    chbEmerytalneRentowe.Enabled = False
                    chbChorobowe.Enabled = False
                    chbZdrowotne.Enabled = False

                    ' The flat-rate variant ticks and locks the flat-rate settlement box and
                    ' selects rdbBrak, whereas code 2 forces rdbMiejscowy.
                    chbRozliczenieRyczaltowe.Checked = True
                    chbRozliczenieRyczaltowe.Enabled = False
                    txtWynagrodzenieChorobowe.Enabled = False
                    txtWynagrodzenieChorobowe.Clear()
                    dblWynagrodzenieChorobowe = 0
                    rdbBrak.Checked = True
                    rdbBrak.Enabled = True
                    chbKwotaZmniejszająca.Checked = False
                    chbKwotaZmniejszająca.Enabled = False
                    chbPPK.Checked = False
                    chbPPK.Enabled = False
                Else
                End If
            Case 4
                '  Członek Zarządu Kontrakt Menedżerski
                If chbKontraktMenedzerski.Checked = True Then
                    ' Pension and sickness boxes are re-enabled without changing their ticks,
                    ' while the other board statuses and the flat-rate box are locked.
                    rdbPraca.Text = "kontrakt"
                    txtWynagrodzenieChorobowe.Enabled = False
                    txtWynagrodzenieChorobowe.Clear()
                    dblWynagrodzenieChorobowe = 0
                    chbEmerytalneRentowe.Enabled = True '  nie ma to sensu bo i tak je doliczy
                    chbChorobowe.Enabled = True
                    chbCzlonekZarzaduOgolne.Enabled = False
                    chbCzlonekZarzaduRyczalt.Enabled = False
                    chbRozliczenieRyczaltowe.Enabled = False

                    rdbMiejscowy.Checked = True
                    rdbZamiejscowy.Enabled = False
                    rdbBrak.Enabled = False

                    rdbPonad26.Checked = True
                    rdbDo26.Enabled = False

                    chbKwotaZmniejszająca.Checked = False
                    chbKwotaZmniejszająca.Enabled = False
                    chbPPK.Checked = False
                    chbPPK.Enabled = False
                Else
                End If
        End Select

        ' Runs for every code, including 0, so the recalculation sees the controls already
        ' adjusted.
        Call Wylicz()
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose run even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
