Imports PREFormFicha.FormFicha
Imports PREHerramientaBuscar.Buscar
Imports PRECopiarMaterial.Copiar
Imports NEGFichas.NEGMaterial
Imports NEGFichas.NEGEstado
Imports NEGGeneral.NegDatos
Imports PRECopiarMaterial.Copiar.DecCopiarMaterial
Imports System.Data.OleDb
Imports PREGenerarMaterial.Paquetes
Imports NEGFichas.NEGPREProductoCampo
Imports PREFormTablaTipo.FormTabla
Imports PRECopiarMaterial
Imports PRECopiarMaterial.TipoMaterial
Imports System.Windows.Forms

Partial Public Class Material_F_General
    Inherits PREFormFicha.FormFicha


    ''' <summary>
    ''' Slot 3:1 of the label sheet. Each slot handler works in two modes. With RadioButton1
    ''' checked, the click sets the start slot. With RBFinEti checked, it sets the end slot.
    ''' Positions run row by row, three slots per row: position = (row − 1) × 3 + column, so 3:1
    ''' gives 2 × 3 + 1 = 7. Every handler names the other buttons one by one. Adding a slot
    ''' button therefore needs a reset line in each existing handler on the matching side.
    ''' </summary>
    Private Sub btnEt31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt31.Click
        ' Start mode is tested before end mode, so a start click finishes its own block first. If
        ' RadioButton1 and RBFinEti were both checked at once, both blocks would run in this click
        ' and 3:1 would become start and end together, with PosEti and PosFinEti both 7.
        If RadioButton1.Checked = True Then
            ' The label is row:column, row 3 and column 1, the same two digits that follow btnEt
            ' in the button name. Only PosEti carries the number, so text and number are kept in
            ' step by hand.
            TxtIniEti.Text = "3:1"
            ' Must agree with the text above. TxtIniEti shows the slot and PosEti stores it,
            ' so both change together: 3:1 → (3 − 1) × 3 + 1 = 7.
            PosEti = 7
            ' Standalone marks the chosen slot; Command is the plain style the other slots are
            ' set back to.
            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' In start mode only the slots with lower positions (1 to 6) go back to Command.
            ' Slots after this one are not touched, so an end slot highlighted earlier stays
            ' visible next to the new start slot.
            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            ' Each reset is an independent assignment, so the order of these lines does not change
            ' the result.
            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            ' 1:3 is position 3 and 2:1 is position 4. The step from the end of one row to the
            ' start of the next is one position, like any step between neighbouring slots.
            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            ' 1:1 is position 1, the lowest slot, so it appears in the start-mode list of each
            ' handler here.
            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            ' Start mode lasts for one click. Once it is cleared here and RBFinEti is checked
            ' at the bottom, later clicks set the end slot.
            RadioButton1.Checked = False


        End If


        ' This is tested after RadioButton1 was cleared above. Clearing a RadioButton does not
        ' check another one, so this block runs in the same click only if RBFinEti was already
        ' checked.
        If RBFinEti.Checked = True Then
            ' Example: RadioButton1 is checked and 3:1 is clicked, so PosEti becomes 7 and
            ' RBFinEti is checked at the end. Clicking 3:1 a second time lands here and sets the
            ' end to the same slot, giving a one-slot range from 7 to 7.
            TxtFinEti.Text = "3:1"
            ' Same formula as PosEti: 3:1 → 7. PosFinEti and TxtFinEti must describe the same
            ' slot.
            PosFinEti = 7
            ' Setting Standalone again does no harm if the start block already did it in the same
            ' click. The value is the same, so the order between the two blocks has no effect on
            ' this button.
            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            ' In end mode only the slots with higher positions, from 3:2 up to 7:3 (8 to 21),
            ' go back to Command. Slots before this one keep their style, including a
            ' highlighted start slot. Slots between start and end keep whatever style earlier
            ' clicks left on them.
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            ' 7:3 is position (7 − 1) × 3 + 3 = 21, the highest slot, so it closes every end-mode
            ' list. The grid therefore holds 21 positions in seven rows.
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

        End If
        ' Runs on every click, even when neither mode was checked. The next click therefore
        ' sets the end slot unless RadioButton1 is checked again first.
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 3:2, position (3 − 1) × 3 + 2 = 8. Same two-mode pattern as btnEt31_Click.
    ''' </summary>
    Private Sub btnEt32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt32.Click
        ' Trace of a typical pair: with RadioButton1 checked, clicking 3:2 gives TxtIniEti "3:2",
        ' PosEti 8, and RBFinEti checked at the end. A later click on 5:2 skips this block and
        ' sets TxtFinEti "5:2" and PosFinEti 14.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "3:2"
            ' 8 = (3 − 1) × 3 + 2. Every position in these handlers is a literal, not a computed
            ' value, so a change to the grid shape means editing each literal and its matching
            ' text.
            PosEti = 8
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 7, every slot before 3:2.
            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            ' After this, the following click sets the end slot.
            RadioButton1.Checked = False

        End If
        ' Nothing here compares PosFinEti with PosEti. With a start of 5:1 (13), clicking 3:2 in
        ' end mode stores an end of 8 as given, below the start.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "3:2"
            PosFinEti = 8
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 9 to 21, every slot after 3:2.
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

        End If
        ' This runs after both blocks. A second end-mode click, say on 4:1, only moves the end to
        ' 10. The start stays at 8 until RadioButton1 is checked again.
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 3:3, position (3 − 1) × 3 + 3 = 9, the last column of row 3. Same two-mode pattern
    ''' as btnEt31_Click.
    ''' </summary>
    Private Sub btnEt33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt33.Click
        ' 3:3 closes row 3, so its start list covers all of rows 1 and 2 plus 3:1 and 3:2, eight
        ' buttons.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "3:3"
            ' 9 = 3 × 3. For a slot in the last column, (row − 1) × 3 + 3 reduces to row × 3: 3,
            ' 6, 9, and so on up to 21.
            PosEti = 9
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 8, every slot before 3:3.
            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' A start highlight survives this end click only if it sits at position 9 or lower,
        ' because this block resets positions 10 to 21. A start at 4:2 (11), for example, goes
        ' back to Command here, while PosEti still holds 11.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "3:3"
            PosFinEti = 9
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 10 to 21. The next slot after 3:3 is 4:1, because rows
            ' hold three slots.
            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        ' After an end-mode click RBFinEti is already checked, so this assignment leaves the mode
        ' as it was.
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 4:1, position (4 − 1) × 3 + 1 = 10, the first slot of row 4 right after 3:3 (9).
    ''' </summary>
    Private Sub btnEt41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt41.Click
        ' Row 4 begins here. Moving from 3:3 to 4:1 raises the position by one, from 9 to 10.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "4:1"
            PosEti = 10
            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 9, every slot before 4:1.
            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' Example: a start of 2:2 (position 5) and then this end click give the pair PosEti 5 and
        ' PosFinEti 10, the six positions 5 through 10.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "4:1"
            PosFinEti = 10
            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 11 to 21, every slot after 4:1.
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            ' The start list and end list of one handler together name every other slot. Here
            ' there are 9 below and 11 above, 20 buttons besides btnEt41, making 21 in all.
            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 4:2, position (4 − 1) × 3 + 2 = 11.
    ''' </summary>
    Private Sub btnEt42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt42.Click
        ' If neither RadioButton1 nor RBFinEti is checked, both blocks are skipped. The click then
        ' only checks RBFinEti, and the two text boxes and both positions keep their values.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "4:2"
            PosEti = 11
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 10.
            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            ' From here on, the start slot can change only after RadioButton1 is checked again,
            ' because each handler's start block tests that flag.
            RadioButton1.Checked = False

        End If
        ' End mode writes only TxtFinEti and PosFinEti. TxtIniEti and PosEti keep the values set
        ' by the earlier start click.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "4:2"
            PosFinEti = 11
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 12 to 21.
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 4:3, position (4 − 1) × 3 + 3 = 12.
    ''' </summary>
    Private Sub btnEt43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt43.Click
        ' 4:3 is position 12, the last slot of row 4. Its start list names 11 buttons and its end
        ' list 9.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "4:3"
            PosEti = 12
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 11.
            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' Example: after a start of 3:1 (7), clicking here sets an end of 12. The 3:1 click reset
        ' 1 to 6 and this block resets 13 to 21, so 7 and 12 are highlighted and 8 to 11 keep
        ' whatever style they had.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "4:3"
            PosFinEti = 12
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 13 to 21, starting at 5:1 since 4:3 ends its row.
            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        ' Clicking another slot now still sets the end slot, and only the end slot, because this
        ' line keeps RBFinEti checked.
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 5:1, position (5 − 1) × 3 + 1 = 13.
    ''' </summary>
    Private Sub btnEt51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt51.Click
        ' Row 5 starts at 13 = 4 × 3 + 1. Any first-column slot is (row − 1) × 3 + 1, so the first
        ' column holds 1, 4, 7, 10, 13, 16 and 19.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "5:1"
            PosEti = 13
            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 12.
            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' With a start of 13 this click makes the end equal to the start. With a start of 14 or
        ' more, the end lands before the start, and the code stores it unchanged.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "5:1"
            PosFinEti = 13
            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 14 to 21.
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 5:2, position (5 − 1) × 3 + 2 = 14.
    ''' </summary>
    Private Sub btnEt52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt52.Click
        ' The position can be turned back into row and column. For 14: (14 − 1) \ 3 = 4, plus 1,
        ' gives row 5. (14 − 1) mod 3 = 1, plus 1, gives column 2. The handlers store both forms
        ' as separate literals and never convert between them.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "5:2"
            PosEti = 14
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 13.
            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' The end list here has seven buttons, 15 to 21. A slot added after 7:3 would need a line
        ' in this list and in each other end list.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "5:2"
            PosFinEti = 14
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 15 to 21.
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 5:3, position (5 − 1) × 3 + 3 = 15.
    ''' </summary>
    Private Sub btnEt53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt53.Click
        ' 5:3 is position 15 = 5 × 3, the last column of row 5.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "5:3"
            PosEti = 15
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 14.
            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' End block alone: with RBFinEti checked, a click on 5:3 gives TxtFinEti "5:3", PosFinEti
        ' 15, 5:3 shown Standalone, 6:1 to 7:3 set back to Command, and slots 1 to 14 left
        ' unchanged.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "5:3"
            PosFinEti = 15
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 16 to 21, starting at 6:1.
            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 6:1, position (6 − 1) × 3 + 1 = 16.
    ''' </summary>
    Private Sub btnEt61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt61.Click
        ' 6:1 is position 16. Its start list names 15 buttons, all of rows 1 to 5.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "6:1"
            PosEti = 16
            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 15.
            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            RadioButton1.Checked = False

        End If
        ' Only five slots follow 6:1, so end mode resets just 6:2, 6:3 and the three slots of row
        ' 7.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "6:1"
            PosFinEti = 16
            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' End mode resets positions 17 to 21.
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        ' Whatever mode this click used, the next click is an end-mode click unless RadioButton1
        ' is checked again in between.
        RBFinEti.Checked = True
    End Sub

    ''' <summary>
    ''' Slot 6:2, position (6 − 1) × 3 + 2 = 17.
    ''' </summary>
    Private Sub btnEt62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEt62.Click
        ' 6:2 is position 17, and start mode here sets 16 buttons back to Command, rows 1 to 5 and
        ' 6:1.
        If RadioButton1.Checked = True Then
            TxtIniEti.Text = "6:2"
            PosEti = 17
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone


            ' Start mode resets positions 1 to 16, every slot before 6:2.
            btnEt61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command

            ' After this, the following click sets the end slot.
            RadioButton1.Checked = False

        End If
        ' Example: a start of 6:1 (16) and then an end of 6:2 (17). The 6:1 click reset positions
        ' 1 to 15 and this block resets 18 to 21, so exactly 16 and 17 are left highlighted.
        If RBFinEti.Checked = True Then
            TxtFinEti.Text = "6:2"
            PosFinEti = 17
            btnEt62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone

            ' End mode resets only 6:3 through 7:3 (positions 18 to 21). A start slot chosen
            ' earlier keeps its highlight.
            btnEt63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            btnEt72.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


            ' Like each end list, this one stops at 7:3, the last slot of the 21-position grid.
            btnEt73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Command


        End If
        ' The next click sets the end slot unless RadioButton1 is checked again first.
        RBFinEti.Checked = True
    End Sub
End Class
