' Recalculates a position's prices when the user leaves one of its edit boxes, writing each result
' into the current row of DataGridViewPos and into the matching boxes. Forward handlers go from
' unit price, discount and quantity to net and gross totals, Ertrag and Kalkfaktor; the two total
' handlers derive the unit prices back from a total. Each step reads the text box the previous
' step filled, so statement order carries the data. Handlers return at once when
' VorgangsPositionenBindingSource is empty; once past their checks they call Vorgangswerte and
' colour the Ertrag box. PosGridZeileFüllen copies all boxes into the row.
Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies every edit box of the position into the same-named columns of the current grid row in
    ''' one pass. Apart from the two line totals, nothing is recalculated here, so the boxes must
    ''' already hold consistent values.
    ''' </summary>
    Private Sub PosGridZeileFüllen()
        '--------------------------------------------------------------------------------------------------------
        '   Grid mit Daten füllen
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Posnummer").Value = PosNummerTextBox.Text
        DataGridViewPos.CurrentRow.Cells("ArtikelNr").Value = DFArtikelNrTextBox.Text
        DataGridViewPos.CurrentRow.Cells("MengePos").Value = MengeTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Mengeneinheit").Value = MengeneinheitTextBox.Text
        DataGridViewPos.CurrentRow.Cells("OberbegriffPos").Value = DFOberbegriffTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Bezeichnung1").Value = Bezeichnung1TextBox.Text
        DataGridViewPos.CurrentRow.Cells("Bezeichnung2").Value = Bezeichnung2TextBox.Text
        DataGridViewPos.CurrentRow.Cells("Langtext").Value = LangtextTextBox.Text
        DataGridViewPos.CurrentRow.Cells("EKNetto").Value = DFEKNettoTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Kalkfaktor").Value = DFKalkFaktorTextBox.Text
        DataGridViewPos.CurrentRow.Cells("VKNetto").Value = VKNettoTextBox.Text
        DataGridViewPos.CurrentRow.Cells("RabattPos").Value = RabattTextBox1.Text
        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = VKNettoRabTextBox.Text
        ' Both line totals get the same value: discounted unit price times quantity, rounded to
        ' two places, e.g. 90 × 3 = 270.00. Visual Basic's implicit conversion turns the box texts
        ' into numbers for the multiplication.
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        DataGridViewPos.CurrentRow.Cells("VKNettoRabGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = VKBruttoGesamtTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = DFErtragTextBox.Text
        DataGridViewPos.CurrentRow.Cells("StatusPos").Value = TextBoxPosStatus.Text

    End Sub




    ''' <summary>
    ''' Defaults an empty quantity to 1, then reruns the whole forward chain from unit price and
    ''' discount so that every total matches the new quantity.
    ''' </summary>
    Private Sub MengeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MengeTextBox.Leave
        '--------------------------------------------------------------------------------------------------------
        '   Wenn nix drin steht, gleich 1 setzen
        '--------------------------------------------------------------------------------------------------------

        If VorgangsPositionenBindingSource.Count = 0 Then
            ' With no positions bound there is no position row to update, so nothing is
            ' calculated.
            Return
        End If

        If MengeTextBox.Text = "" Then
            ' Every total below multiplies by the quantity, so an empty box is replaced by 1;
            ' Visual Basic turns the integer into the text "1".
            MengeTextBox.Text = 1
        End If

        '--------------------------------------------------------------------------------------------------------
        '   Positionssumme border
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("MengePos").Value = MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoRab und Ertrag berechnen
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(VKNettoTextBox.Text * (1 - RabattTextBox1.Text / 100), 2)
        ' The rounded discounted price is read back from the cell into the text box because the
        ' next step multiplies VKNettoRabTextBox, not the cell.
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoGes
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        ' Worked example: VKNetto 100 and Rabatt 10 give VKNettoRab 100 × (1 − 10/100) = 90.00,
        ' and with Menge 3 the net total becomes 270.00.
        VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        ' VKNettoGesamtTextBox1 is a second display of the same net total and is kept in step with
        ' the first.
        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
        '--------------------------------------------------------------------------------------------------------
        '   Brutto GesSumme
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round((VKNettoGesamtTextBox.Text) * (CInt(StSatzTextBox.Text) / 100 + 1), 2)
        ' Gross = net total × (tax rate / 100 + 1), with the rate passed through CInt so it
        ' becomes a whole number first; 270.00 at rate 19 gives 321.30.
        VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' Ertrag is net total minus purchase price times quantity, e.g. 270.00 − 60 × 3 = 90.00.
        ' EKSumme just above holds the same product but is not rounded.
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        ' Kalkfaktor divides the unit sales price in DFVKNettoTextBox by the purchase price and is
        ' not rounded, e.g. 100 / 60 ≈ 1.6667. This handler leaves DFVKNettoTextBox unchanged, so
        ' the value already there is used.
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Wenn Ertrag negativ, in rot zeigen
        '--------------------------------------------------------------------------------------------------------
        Call Vorgangswerte()
        ' Vorgangswerte runs before the colour check. An Ertrag of exactly zero counts as not
        ' positive and is shown red, like a loss.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Starts the forward chain from a changed undiscounted unit price. It stores the price,
    ''' mirrors it into DFVKNettoTextBox, then derives the discounted price, net and gross totals,
    ''' purchase sum, Ertrag and Kalkfaktor.
    ''' </summary>
    Private Sub VKNettoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VKNettoTextBox.Leave

        If VorgangsPositionenBindingSource.Count = 0 Then
            Return
        End If

        ' An empty price is handed to Eingaben.Zurueck, and the handler leaves before any
        ' calculation, so the grid and totals keep their previous values.
        If VKNettoTextBox.Text = "" Then
            Eingaben.Zurueck(VKNettoTextBox)
            Return
        End If

        '--------------------------------------------------------------------------------------------------------
        '   Einheitenpreis border
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNetto").Value = VKNettoTextBox.Text
        ' Reading the price back from the cell fills DFVKNettoTextBox, which the Kalkfaktor step
        ' below divides; both unit-price boxes therefore show the same value.
        DFVKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoRab und Ertrag berechnen
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(VKNettoTextBox.Text * (1 - RabattTextBox1.Text / 100), 2)
        ' This uses the same discount formula as the quantity handler: price × (1 − Rabatt/100),
        ' rounded to cents.
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoGes
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        ' The net total reads VKNettoRabTextBox, which was filled just above, so this step must
        ' stay after the discount step.
        VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   Brutto GesSumme
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round((VKNettoGesamtTextBox.Text) * (CInt(StSatzTextBox.Text) / 100 + 1), 2)
        ' EKSumme and Ertrag below need only the purchase price and quantity besides the net total
        ' written here.
        VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        ' The ratio again uses the unit price just mirrored into DFVKNettoTextBox, so with VKNetto
        ' 100 and EKNetto 60 it is 1.6667, whatever the discount.
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Wenn Ertrag negativ, in rot zeigen
        '--------------------------------------------------------------------------------------------------------
        Call Vorgangswerte()
        ' A positive Ertrag turns the box light green; zero or negative turns it red.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the chain after a discount change. The rate is a percentage, so 0 keeps the full
    ''' price and 10 takes ten percent off, while the undiscounted price and quantity are read
    ''' unchanged.
    ''' </summary>
    Private Sub RabattTextBox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RabattTextBox1.Leave

        If VorgangsPositionenBindingSource.Count = 0 Then
            Return
        End If

        ' For an empty discount, this takes the same early exit through Eingaben.Zurueck as the
        ' price box.
        If RabattTextBox1.Text = "" Then
            Eingaben.Zurueck(RabattTextBox1)
            Return
        End If

        '--------------------------------------------------------------------------------------------------------
        '   Rabatt border
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("rabattpos").Value = RabattTextBox1.Text

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoRab und Ertrag berechnen
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(VKNettoTextBox.Text * (1 - RabattTextBox1.Text / 100), 2)
        ' Example: Rabatt 25 on VKNetto 80 gives 80 × 0.75 = 60.00 as the discounted unit price.
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoGes
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   Brutto GesSumme
        '--------------------------------------------------------------------------------------------------------
        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
        ' VKNettoGesamtTextBox1 is refreshed before the gross step here. Nothing in between reads
        ' it, so the result is the same as in the other handlers.
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round(VKNettoGesamtTextBox.Text * (CInt(StSatzTextBox.Text) / 100 + 1), 2)
        VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        ' The discount does not enter Kalkfaktor, because the undiscounted unit price is divided,
        ' so the ratio here is the one from before the discount change.
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Wenn Ertrag negativ, in rot zeigen
        '--------------------------------------------------------------------------------------------------------
        Call Vorgangswerte()
        ' The colour reflects the Ertrag just recomputed from the discounted net total, so a high
        ' discount can turn it red.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If

    End Sub


    ''' <summary>
    ''' Works backwards from a typed net total. It computes the gross total by the tax rate, then
    ''' the unit prices by dividing through the quantity and reversing the discount, then the
    ''' purchase sum, Ertrag and Kalkfaktor.
    ''' </summary>
    Private Sub VKNettoGesamtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VKNettoGesamtTextBox.Leave
        '--------------------------------------------------------------------------------------------------------
        '   VKBruttoGesamt
        '--------------------------------------------------------------------------------------------------------

        If VorgangsPositionenBindingSource.Count = 0 Then
            Return
        End If

        ' The typed net total is stored as entered, without rounding.
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = VKNettoGesamtTextBox.Text

        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        ' The gross total uses the same forward formula as the other handlers, with the rate made
        ' whole by CInt.
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round((VKNettoGesamtTextBox.Text) * (CInt(StSatzTextBox.Text) / 100 + 1), 2)
        VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        ' VKNettoRab
        '--------------------------------------------------------------------------------------------------------

        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = VKNettoGesamtTextBox.Text / MengeTextBox.Text
        ' The discounted unit price is net total ÷ quantity without rounding, so 100 ÷ 3 shows
        ' 33.333… in the box.
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        ' Multiplying by 100 / (100 − Rabatt) undoes the discount: 90 × 100 / (100 − 10) = 100.00.
        DataGridViewPos.CurrentRow.Cells("VKNetto").Value = Math.Round(VKNettoRabTextBox.Text * 100 / (100 - RabattTextBox1.Text), 2)
        VKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value

        ' Both unit-price boxes get the reconstructed price, so the Kalkfaktor step divides the
        ' new value.
        DFVKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' Ertrag comes from the typed net total, e.g. 270 − 60 × 3 = 90.00.
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        ' Vorgangswerte is called only after this row's cells and boxes hold the new values.
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Vorgangswerte
        '--------------------------------------------------------------------------------------------------------
        Call Vorgangswerte()

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        If DFEKNettoTextBox.Text <> 0 Then
            ' After Vorgangswerte, Kalkfaktor is written to the cell again, but only when the
            ' purchase price is not zero. DFKalkFaktorTextBox keeps the value set before.
            DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        End If


        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' The Ertrag cell was just recomputed, but the colour test reads DFErtragTextBox, which
        ' holds the value set before Vorgangswerte.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Runs the net-total handler's path starting one step earlier. The typed gross total is turned
    ''' into a net total by dividing by (rate/100 + 1), then into unit prices.
    ''' </summary>
    Private Sub VKBruttoGesamtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VKBruttoGesamtTextBox.Leave
        '--------------------------------------------------------------------------------------------------------
        '   VKNettoGesamt
        '--------------------------------------------------------------------------------------------------------

        If VorgangsPositionenBindingSource.Count = 0 Then
            Return
        End If

        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = VKBruttoGesamtTextBox.Text

        ' Example: 321.30 / 1.19 = 270.00. The rate is converted without CInt here, so a
        ' fractional rate is used as entered, whereas the forward step rounds it to a whole
        ' number.
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKBruttoGesamtTextBox.Text / (StSatzTextBox.Text / 100 + 1), 2)
        VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        ' The second net-total display mirrors the derived value as in every other handler.
        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        ' VKNettoRab
        '--------------------------------------------------------------------------------------------------------

        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = VKNettoGesamtTextBox.Text / MengeTextBox.Text
        ' Example: 270.00 ÷ 3 = 90, left unrounded.
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        ' With Rabatt 10, 90 × 100 / 90 = 100.00 restores the undiscounted unit price.
        DataGridViewPos.CurrentRow.Cells("VKNetto").Value = Math.Round(VKNettoRabTextBox.Text * 100 / (100 - RabattTextBox1.Text), 2)
        VKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value

        ' Kalkfaktor below divides DFVKNettoTextBox, so it must receive the reconstructed price
        ' first.
        DFVKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' Ertrag is based on the derived net total, so it equals gross ÷ (1 + rate) minus the
        ' purchase sum.
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        If DFEKNettoTextBox.Text <> 0 Then
            ' Kalkfaktor is written to the cell a second time, guarded against a zero purchase
            ' price. The box keeps the earlier value.
            DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        End If

        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' The colour is taken from DFErtragTextBox as set earlier in this handler.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If
        ' Here Vorgangswerte comes last, after the colour is set, whereas the other handlers call
        ' it before the colour test.
        Call Vorgangswerte()
    End Sub


    ''' <summary>
    ''' Handles edits in the second unit-price box. The value is copied into VKNettoTextBox and the
    ''' forward chain runs from it; this handler writes no VKNetto cell of its own.
    ''' </summary>
    Private Sub DFVKNettoTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DFVKNettoTextBox.Leave

        If VorgangsPositionenBindingSource.Count = 0 Then
            Return
        End If

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoRab und Ertrag berechnen
        '--------------------------------------------------------------------------------------------------------
        VKNettoTextBox.Text = DFVKNettoTextBox.Text
        ' The discount applies to the copied price, e.g. 50 with Rabatt 20 gives 40.00.
        DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(VKNettoTextBox.Text * (1 - RabattTextBox1.Text / 100), 2)
        VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value

        '--------------------------------------------------------------------------------------------------------
        '   VKNettoGes
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(VKNettoRabTextBox.Text * MengeTextBox.Text, 2)
        ' The net total multiplies the discounted price just set by the quantity: 40.00 × 3 =
        ' 120.00.
        VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   Brutto GesSumme
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round((VKNettoGesamtTextBox.Text) * (CInt(StSatzTextBox.Text) / 100 + 1), 2)
        ' Gross total follows with the whole-number rate: 120.00 at 19 gives 142.80.
        VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value

        '--------------------------------------------------------------------------------------------------------
        '   EKSumme
        '--------------------------------------------------------------------------------------------------------
        EKSummeTextBox.Text = DFEKNettoTextBox.Text * MengeTextBox.Text


        '--------------------------------------------------------------------------------------------------------
        '   Ertrag
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(VKNettoGesamtTextBox.Text - DFEKNettoTextBox.Text * MengeTextBox.Text, 2)
        ' Ertrag with EKNetto 30 and Menge 3 is 120.00 − 90 = 30.00.
        DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value

        '--------------------------------------------------------------------------------------------------------
        '   Kalkfaktor
        '--------------------------------------------------------------------------------------------------------
        DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value = DFVKNettoTextBox.Text / DFEKNettoTextBox.Text
        ' The ratio divides the edited box itself, here 50 / 30 ≈ 1.6667.
        DFKalkFaktorTextBox.Text = DataGridViewPos.CurrentRow.Cells("KalkFaktor").Value

        '--------------------------------------------------------------------------------------------------------
        '   Wenn Ertrag negativ, in rot zeigen
        '--------------------------------------------------------------------------------------------------------
        Call Vorgangswerte()
        ' As in the other handlers, only a strictly positive Ertrag is shown light green.
        If DFErtragTextBox.Text > 0 Then
            DFErtragTextBox.BackColor = Color.LightGreen
        Else
            DFErtragTextBox.BackColor = Color.Red
        End If
    End Sub

End Class
