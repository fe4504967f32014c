' Lets the user move and widen groups of fields on the form with the mouse when AUTORISER_DRAG is
' set, and keeps their positions and widths with SaveSetting. It also handles collection commands
' (create, open, delete, rename, reset), duplicate search, bulk edits and a few menu and grid
' events. A field's drag runs in three steps. MouseDown chooses between resize and move through
' IsNearRightEdge and records the press point. MouseMove applies the change to the field and to
' the label and buttons grouped with it. MouseUp, or for the combo boxes MouseLeave, ends the
' operation and writes the new values. The flags isDragging and isResizing and the start offsets
' are shared by all these handlers, so whichever handler sees the release ends the operation.
' Collection commands call SaveEnregistrement before changing the base and finish in
' OuvrirCollection, which records the current collection and reloads its records through
' AfficherToutRapide.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Imports Microsoft.Web.WebView2.Core
Imports Imazen.WebP
Imports System.Net.Http

Partial Public Class Accueil
    Inherits Form

    ''' <summary>
    ''' Has no Handles clause, so it runs only where attached with AddHandler. It widens or moves
    ''' the date box together with Label13 and DateTimePicker1, depending on the shared flags set
    ''' when the button went down. With neither flag set, it only changes the cursor to show what a
    ''' press at that spot would do.
    ''' </summary>
    Private Sub TxtBoxDateAcq_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)

        If AUTORISER_DRAG Then

            If isResizing Then

                ' startX is the press point inside the box, and e.X stays relative to the box,
                ' whose left edge does not move during a resize. The width therefore grows by the
                ' pointer's travel: startWidth 120, startX 115 and e.X 140 give 145.
                Dim newWidth As Integer = startWidth + (e.X - startX)
                ' Decal2 is the gap between the box's right edge and the picker, measured before
                ' the width changes, so the picker keeps that gap. With left 50, width 120 and the
                ' picker at 180, the gap is 10; a width of 145 then puts the picker at 205.
                Dim Decal2 As Integer = DateTimePicker1.Left - (TxtBoxDateAcq.Left + TxtBoxDateAcq.Width)

                ' A width of 10 or less is ignored and the box keeps its last width, so it can
                ' never shrink to nothing or go negative.
                If newWidth > 10 Then
                    TxtBoxDateAcq.Width = newWidth
                    DateTimePicker1.Left = TxtBoxDateAcq.Left + TxtBoxDateAcq.Width + Decal2
                End If
            ElseIf isDragging Then

                ' The label and picker are brought forward first and the box last, so the box ends
                ' on top of its group and of any control it passes over.
                Label13.BringToFront()
                DateTimePicker1.BringToFront()
                TxtBoxDateAcq.BringToFront()
                ' The box moves under the pointer, so e.X - offsetX is the travel since the last
                ' event. Pressed at x 20 and reported at x 27, everything moves 7 right, and the
                ' pointer is again 20 into the box. All three controls get the same delta, so the
                ' group keeps its layout.
                TxtBoxDateAcq.Left += e.X - offsetX
                TxtBoxDateAcq.Top += e.Y - offsetY

                Label13.Left += e.X - offsetX
                Label13.Top += e.Y - offsetY
                DateTimePicker1.Left += e.X - offsetX
                DateTimePicker1.Top += e.Y - offsetY
            Else
                ' No button is down here, so only the cursor changes: SizeWE inside the 10 px
                ' right-edge zone for text boxes, SizeAll elsewhere.
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    TxtBoxDateAcq.Cursor = Cursors.SizeWE

                Else
                    TxtBoxDateAcq.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the final values with SaveSetting, one section per control name. After a move, the
    ''' left and top of all three controls are saved. After a resize, only the width and the
    ''' picker's new left change, so only those are written.
    ''' </summary>
    Private Sub TxtBoxDateAcq_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If isDragging Then
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "TxtBoxDateAcq", "left", TxtBoxDateAcq.Left)
            SaveSetting("SolriNix", "TxtBoxDateAcq", "top", TxtBoxDateAcq.Top)
            SaveSetting("SolriNix", "Label13", "left", Label13.Left)
            SaveSetting("SolriNix", "Label13", "top", Label13.Top)
            SaveSetting("SolriNix", "DateTimePicker1", "left", DateTimePicker1.Left)
            SaveSetting("SolriNix", "DateTimePicker1", "top", DateTimePicker1.Top)
        End If

        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TxtBoxDateAcq", "width", TxtBoxDateAcq.Width)
            SaveSetting("SolriNix", "DateTimePicker1", "left", DateTimePicker1.Left)
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only where attached with AddHandler. A left press within
    ''' 40 px of the right edge (the combo-box rule in IsNearRightEdge) starts a resize; a press
    ''' elsewhere starts a move. Both record the press point that MouseMove measures from.
    ''' </summary>
    Private Sub ComboBoxCategorie_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    isResizing = True
                    startX = e.X
                    startWidth = ComboBoxCategorie.Width
                    Me.Cursor = Cursors.SizeWE
                Else
                    isDragging = True
                    offsetX = e.X
                    offsetY = e.Y
                    Me.Cursor = Cursors.SizeAll
                End If

            End If
        End If
    End Sub
    Private Sub ComboBoxCategorie_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)

        If AUTORISER_DRAG Then

            If isResizing Then
                Dim newWidth As Integer = startWidth + (e.X - startX)
                ' The same gap rule keeps Button9 beside the combo box: the gap is measured before
                ' the width changes and reapplied after it.
                Dim Decal2 As Integer = Button9.Left - (ComboBoxCategorie.Left + ComboBoxCategorie.Width)

                ' Combo boxes must stay wider than 50 px; text boxes here only need to stay wider
                ' than 10.
                If newWidth > 50 Then
                    ComboBoxCategorie.Width = newWidth
                    Button9.Left = ComboBoxCategorie.Left + ComboBoxCategorie.Width + Decal2
                End If
            ElseIf isDragging Then
                ' Label12 and Button9 travel with the combo box by the same delta, with the combo
                ' box drawn on top.
                Label12.BringToFront()
                Button9.BringToFront()
                ComboBoxCategorie.BringToFront()
                ComboBoxCategorie.Left += e.X - offsetX
                ComboBoxCategorie.Top += e.Y - offsetY
                Label12.Left += e.X - offsetX
                Label12.Top += e.Y - offsetY
                Button9.Left += e.X - offsetX
                Button9.Top += e.Y - offsetY
            Else
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    ComboBoxCategorie.Cursor = Cursors.SizeWE

                Else
                    ComboBoxCategorie.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub

    Private Sub ComboBoxCategorie_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        FinDragging_FinResizing_categorie()
    End Sub

    ''' <summary>
    ''' Leaving the combo box also ends the operation. If the pointer outruns the control, the drag
    ''' stops and saves where it is instead of continuing.
    ''' </summary>
    Private Sub ComboBoxCategorie_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        FinDragging_FinResizing_categorie()
    End Sub
    ''' <summary>
    ''' Clears whichever flag is set and saves the matching values. With neither flag set it does
    ''' nothing, so it is harmless when MouseUp and MouseLeave both call it.
    ''' </summary>
    Private Sub FinDragging_FinResizing_categorie()
        If isDragging Then
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "ComboBoxCategorie", "left", ComboBoxCategorie.Left)
            SaveSetting("SolriNix", "ComboBoxCategorie", "top", ComboBoxCategorie.Top)
            SaveSetting("SolriNix", "Label12", "left", Label12.Left)
            SaveSetting("SolriNix", "Label12", "top", Label12.Top)
            SaveSetting("SolriNix", "Button9", "left", Button9.Left)
            SaveSetting("SolriNix", "Button9", "top", Button9.Top)
        End If

        ' A resize changes only the width and Button9's left, so only those two are written.
        If isResizing Then
            isResizing = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "ComboBoxCategorie", "width", ComboBoxCategorie.Width)
            SaveSetting("SolriNix", "Button9", "left", Button9.Left)
        End If
    End Sub
    ''' <summary>
    ''' Follows the same cycle as the category combo box, here for MatièreComboBox with MatièreLabel
    ''' and Button12, attached through Handles.
    ''' </summary>
    Private Sub MatièreComboBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MatièreComboBox.MouseDown
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    isResizing = True
                    startX = e.X
                    startWidth = MatièreComboBox.Width
                    Me.Cursor = Cursors.SizeWE
                Else
                    isDragging = True
                    offsetX = e.X
                    offsetY = e.Y
                    Me.Cursor = Cursors.SizeAll

                End If

            End If
        End If
    End Sub
    Private Sub MatièreComboBox_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MatièreComboBox.MouseMove

        If AUTORISER_DRAG Then

            If isResizing Then
                Dim newWidth As Integer = startWidth + (e.X - startX)
                ' Button12 keeps its gap to the combo box's right edge as the width changes.
                Dim Decal2 As Integer = Button12.Left - (MatièreComboBox.Left + MatièreComboBox.Width)

                If newWidth > 50 Then
                    MatièreComboBox.Width = newWidth
                    Button12.Left = MatièreComboBox.Left + MatièreComboBox.Width + Decal2
                End If
            ElseIf isDragging Then
                MatièreLabel.BringToFront()
                Button12.BringToFront()
                MatièreComboBox.BringToFront()
                MatièreComboBox.Left += e.X - offsetX
                MatièreComboBox.Top += e.Y - offsetY
                MatièreLabel.Left += e.X - offsetX
                MatièreLabel.Top += e.Y - offsetY
                Button12.Left += e.X - offsetX
                Button12.Top += e.Y - offsetY
            Else
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    MatièreComboBox.Cursor = Cursors.SizeWE

                Else
                    MatièreComboBox.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub
    Private Sub MatièreComboBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MatièreComboBox.MouseUp
        FinDragging_FinResizing_Genre()
    End Sub
    Private Sub MatièreComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MatièreComboBox.MouseLeave
        FinDragging_FinResizing_Genre()
    End Sub
    ''' <summary>
    ''' Ends a move or resize of the MatièreComboBox group and saves the positions of the combo box,
    ''' MatièreLabel and Button12, or its width and Button12's left.
    ''' </summary>
    Private Sub FinDragging_FinResizing_Genre()
        If isDragging Then
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "MatièreComboBox", "left", MatièreComboBox.Left)
            SaveSetting("SolriNix", "MatièreComboBox", "top", MatièreComboBox.Top)
            SaveSetting("SolriNix", "MatièreLabel", "left", MatièreLabel.Left)
            SaveSetting("SolriNix", "MatièreLabel", "top", MatièreLabel.Top)
            SaveSetting("SolriNix", "Button12", "left", Button12.Left)
            SaveSetting("SolriNix", "Button12", "top", Button12.Top)
        End If
        If isResizing Then
            isResizing = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "MatièreComboBox", "width", MatièreComboBox.Width)
            SaveSetting("SolriNix", "Button12", "left", Button12.Left)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same cycle for PaysComboBox, with PaysLabel and Button6 moving with it and
    ''' Button6 following its width.
    ''' </summary>
    Private Sub PaysComboBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PaysComboBox.MouseDown
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    isResizing = True
                    startX = e.X
                    startWidth = PaysComboBox.Width
                    Me.Cursor = Cursors.SizeWE
                Else
                    isDragging = True
                    offsetX = e.X
                    offsetY = e.Y
                    Me.Cursor = Cursors.SizeAll

                End If

            End If
        End If
    End Sub
    Private Sub PaysComboBox_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PaysComboBox.MouseMove
        If AUTORISER_DRAG Then
            If isResizing Then

                Dim newWidth As Integer = startWidth + (e.X - startX)
                Dim Decal2 As Integer = Button6.Left - (PaysComboBox.Left + PaysComboBox.Width)

                If newWidth > 50 Then
                    PaysComboBox.Width = newWidth
                    Button6.Left = PaysComboBox.Left + PaysComboBox.Width + Decal2
                End If
            ElseIf isDragging Then
                PaysLabel.BringToFront()
                Button6.BringToFront()
                PaysComboBox.BringToFront()
                PaysComboBox.Left += e.X - offsetX
                PaysComboBox.Top += e.Y - offsetY
                PaysLabel.Left += e.X - offsetX
                PaysLabel.Top += e.Y - offsetY
                Button6.Left += e.X - offsetX
                Button6.Top += e.Y - offsetY
            Else
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    PaysComboBox.Cursor = Cursors.SizeWE

                Else
                    PaysComboBox.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub
    Private Sub PaysComboBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PaysComboBox.MouseUp
        FinDragging_FinResizing_pays()
    End Sub
    Private Sub PaysComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaysComboBox.MouseLeave
        FinDragging_FinResizing_pays()
    End Sub
    ''' <summary>
    ''' Called from both MouseUp and MouseLeave, so a drag of the country group ends and is saved as
    ''' soon as the pointer is released or leaves the combo box.
    ''' </summary>
    Private Sub FinDragging_FinResizing_pays()

        If isDragging Then
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "PaysComboBox", "left", PaysComboBox.Left)
            SaveSetting("SolriNix", "PaysComboBox", "top", PaysComboBox.Top)
            SaveSetting("SolriNix", "PaysLabel", "left", PaysLabel.Left)
            SaveSetting("SolriNix", "PaysLabel", "top", PaysLabel.Top)
            SaveSetting("SolriNix", "Button6", "left", Button6.Left)
            SaveSetting("SolriNix", "Button6", "top", Button6.Top)
        End If
        If isResizing Then
            isResizing = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "PaysComboBox", "width", PaysComboBox.Width)
            SaveSetting("SolriNix", "Button6", "left", Button6.Left)

        End If

    End Sub

    ''' <summary>
    ''' Follows the same cycle for CouleurComboBox, with EpoqueLabel and Button11 as its group.
    ''' </summary>
    Private Sub CouleurComboBox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CouleurComboBox.MouseDown
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    isResizing = True
                    startX = e.X
                    startWidth = CouleurComboBox.Width
                    Me.Cursor = Cursors.SizeWE
                Else
                    isDragging = True
                    offsetX = e.X
                    offsetY = e.Y
                    Me.Cursor = Cursors.SizeAll

                End If

            End If
        End If
    End Sub
    Private Sub CouleurComboBox_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CouleurComboBox.MouseMove
        If AUTORISER_DRAG Then

            If isResizing Then
                Dim newWidth As Integer = startWidth + (e.X - startX)
                Dim Decal2 As Integer = Button11.Left - (CouleurComboBox.Left + CouleurComboBox.Width)

                If newWidth > 50 Then
                    CouleurComboBox.Width = newWidth
                    Button11.Left = CouleurComboBox.Left + CouleurComboBox.Width + Decal2
                End If
            ElseIf isDragging Then
                EpoqueLabel.BringToFront()
                Button11.BringToFront()
                CouleurComboBox.BringToFront()
                CouleurComboBox.Left += e.X - offsetX
                CouleurComboBox.Top += e.Y - offsetY
                EpoqueLabel.Left += e.X - offsetX
                EpoqueLabel.Top += e.Y - offsetY
                Button11.Left += e.X - offsetX
                Button11.Top += e.Y - offsetY
            Else
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    CouleurComboBox.Cursor = Cursors.SizeWE

                Else
                    CouleurComboBox.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub


    Private Sub CouleurComboBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CouleurComboBox.MouseUp
        FinDragging_FinResizing_couleur()
    End Sub
    Private Sub CouleurComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouleurComboBox.MouseLeave
        FinDragging_FinResizing_couleur()
    End Sub
    Private Sub FinDragging_FinResizing_couleur()

        ' The flag is cleared only after the six values are saved. Nothing here raises an event in
        ' between, so the order has no effect.
        If isDragging Then
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "CouleurComboBox", "left", CouleurComboBox.Left)
            SaveSetting("SolriNix", "CouleurComboBox", "top", CouleurComboBox.Top)
            SaveSetting("SolriNix", "EpoqueLabel", "left", EpoqueLabel.Left)
            SaveSetting("SolriNix", "EpoqueLabel", "top", EpoqueLabel.Top)
            SaveSetting("SolriNix", "Button11", "left", Button11.Left)
            SaveSetting("SolriNix", "Button11", "top", Button11.Top)
            isDragging = False

        End If
        If isResizing Then
            isResizing = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "CouleurComboBox", "width", CouleurComboBox.Width)
            SaveSetting("SolriNix", "Button11", "left", Button11.Left)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' For this text box the resize zone is the last 10 px, because its name is not among the
    ''' wide-zone boxes in IsNearRightEdge. A move carries Label3, Button3 and Button5.
    ''' </summary>
    Private Sub TextBoxChemin_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TextBoxChemin.MouseDown
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    isResizing = True
                    startX = e.X
                    startWidth = TextBoxChemin.Width
                Else
                    isDragging = True
                    offsetX = e.X
                    offsetY = e.Y
                    Me.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub
    Private Sub TextBoxChemin_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TextBoxChemin.MouseMove
        If AUTORISER_DRAG Then

            If isResizing Then
                Dim newWidth As Integer = startWidth + (e.X - startX)
                ' Only Button5 follows the width, keeping its gap. Button3 moves with the group on
                ' a drag but stays put on a resize.
                Dim Decal2 As Integer = Button5.Left - (TextBoxChemin.Left + TextBoxChemin.Width)

                If newWidth > 10 Then
                    TextBoxChemin.Width = newWidth
                    Button5.Left = TextBoxChemin.Left + TextBoxChemin.Width + Decal2
                End If
            ElseIf isDragging Then
                ' Four controls move together here; the text box is brought forward last so it
                ' stays on top.
                Label3.BringToFront()
                Button3.BringToFront()
                Button5.BringToFront()
                TextBoxChemin.BringToFront()
                TextBoxChemin.Left += e.X - offsetX
                TextBoxChemin.Top += e.Y - offsetY
                Label3.Left += e.X - offsetX
                Label3.Top += e.Y - offsetY
                Button3.Left += e.X - offsetX
                Button3.Top += e.Y - offsetY
                Button5.Left += e.X - offsetX
                Button5.Top += e.Y - offsetY
            Else
                If IsNearRightEdge(CType(sender, Control), e.X) Then
                    TextBoxChemin.Cursor = Cursors.SizeWE
                Else
                    TextBoxChemin.Cursor = Cursors.SizeAll

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' After a move, saves the left and top of the four grouped controls. After a resize, saves the
    ''' width and Button5's left, which is the only other value a resize changes.
    ''' </summary>
    Private Sub TextBoxChemin_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TextBoxChemin.MouseUp

        If isDragging Then
            TextBoxChemin.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "TextBoxChemin", "left", TextBoxChemin.Left)
            SaveSetting("SolriNix", "TextBoxChemin", "top", TextBoxChemin.Top)

            SaveSetting("SolriNix", "Label3", "left", Label3.Left)
            SaveSetting("SolriNix", "Label3", "top", Label3.Top)

            SaveSetting("SolriNix", "Button3", "left", Button3.Left)
            SaveSetting("SolriNix", "Button3", "top", Button3.Top)

            SaveSetting("SolriNix", "Button5", "left", Button5.Left)
            SaveSetting("SolriNix", "Button5", "top", Button5.Top)
        End If

        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TextBoxChemin", "width", TextBoxChemin.Width)
            SaveSetting("SolriNix", "Button5", "left", Button5.Left)

        End If
    End Sub

    ''' <summary>
    ''' Returns whether mouseX falls in the right-edge zone that starts a resize. The zone is 40 px
    ''' for TextBoxCommentaires, NotesTextBox and any combo box, 10 px for other text boxes, and
    ''' other control kinds get False. For example, width 200 and mouseX 185 leave 15 px: that is
    ''' True for a combo box and False for an ordinary text box.
    ''' </summary>
    Private Function IsNearRightEdge(ByVal ctrl As Control, ByVal mouseX As Integer) As Boolean
        Dim isEdge As Boolean

        If TypeOf ctrl Is TextBox Then
            If ctrl.Name = "TextBoxCommentaires" Or ctrl.Name = "NotesTextBox" Then
                isEdge = (ctrl.Width - mouseX < 40)
            Else
                isEdge = (ctrl.Width - mouseX < 10)
            End If
        ElseIf TypeOf ctrl Is ComboBox Then
            isEdge = (ctrl.Width - mouseX < 40)
        End If


        Return isEdge

    End Function
    ''' <summary>
    ''' The bottom-edge counterpart: True only for a text box with mouseY within 10 px of its
    ''' bottom. Any other control kind gives False.
    ''' </summary>
    Private Function IsNearLebas(ByVal ctrl As Control, ByVal mouseY As Integer) As Boolean
        Dim isEdge As Boolean

        If TypeOf ctrl Is TextBox Then
            isEdge = (ctrl.Height - mouseY < 10)
        End If

        Return isEdge

    End Function

    ''' <summary>
    ''' While dragging is allowed, the hover cursor tells the user the button can be moved;
    ''' otherwise it shows the usual hand.
    ''' </summary>
    Private Sub Button4_MouseHover(sender As Object, e As EventArgs) Handles Button4.MouseHover
        If AUTORISER_DRAG Then
            Me.Cursor = Cursors.SizeAll
        Else
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    ''' <summary>
    ''' Button4 can only be moved, never resized, and LabelJoursPret travels with it.
    ''' </summary>
    Private Sub Button4_MouseDown(sender As Object, e As MouseEventArgs) Handles Button4.MouseDown
        If AUTORISER_DRAG Then
            If e.Button = MouseButtons.Left Then
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
                isDragging = True
                ' initialPosition is the button's place on the form.
                initialPosition = Button4.Location
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks only isDragging. Within this class, Button4_MouseDown sets that flag only when
    ''' AUTORISER_DRAG holds.
    ''' </summary>
    Private Sub Button4_MouseMove(sender As Object, e As MouseEventArgs) Handles Button4.MouseMove
        If isDragging Then
            Button4.BringToFront()
            Button4.Left += e.X - offsetX
            Button4.Top += e.Y - offsetY
            LabelJoursPret.Left += e.X - offsetX
            LabelJoursPret.Top += e.Y - offsetY
        End If
    End Sub

    ''' <summary>
    ''' Saves the final left and top of the button and of its label.
    ''' </summary>
    Private Sub Button4_MouseUp(sender As Object, e As MouseEventArgs) Handles Button4.MouseUp
        If isDragging Then
            isDragging = False
            Me.Cursor = Cursors.Default

            SaveSetting("SolriNix", "Button4", "left", Button4.Left)
            SaveSetting("SolriNix", "Button4", "top", Button4.Top)

            SaveSetting("SolriNix", "LabelJoursPret", "left", LabelJoursPret.Left)
            SaveSetting("SolriNix", "LabelJoursPret", "top", LabelJoursPret.Top)
        End If
    End Sub
    ''' <summary>
    ''' Has no Handles clause. It strips hyphens and spaces from the code once the box validates:
    ''' "978-2 07" becomes "978207".
    ''' </summary>
    Private Sub TextBoxEAN_Validated(sender As Object, e As EventArgs)

        TextBoxEAN.Text = TextBoxEAN.Text.Replace("-", "")
        TextBoxEAN.Text = TextBoxEAN.Text.Replace(" ", "")

    End Sub
    ''' <summary>
    ''' True when the computer has an available network connection; no server is contacted, so it
    ''' does not prove internet access.
    ''' </summary>
    Public Function IsConnectedToInternet() As Boolean

        Return My.Computer.Network.IsAvailable
    End Function

    ''' <summary>
    ''' Returns the Seq of the first row whose column matches Vvaleur, in a table that has the same
    ''' name as that column. It returns 0 when there is no match, when Vvaleur is empty, or on any
    ''' error.
    ''' </summary>
    Public Function Seq_ValeurExistante(ByVal TtableChamp As String, ByVal Vvaleur As String) As Integer


        Dim ConnexionBase As OleDbConnection = New OleDbConnection()
        ConnexionBase.ConnectionString = CNXSTRING

        'Connexion à la base

        Dim CommandeBase As OleDbCommand = New OleDbCommand()

        ' A failed Open is retried once. If the retry also fails, the exception leaves the
        ' function.
        Try
            ConnexionBase.Open()
        Catch ex As Exception
            ConnexionBase.Open()
        End Try

        CommandeBase.Connection = ConnexionBase ' On associe la connexion à la commande
        CommandeBase.CommandType = CommandType.Text
        Dim MonReader As OleDbDataReader
        Try

            ' An empty value skips the query, and the function returns the Integer default, 0.
            If Vvaleur <> "" Then
                ' TtableChamp serves as both the table and the column name. With LIKE, wildcards
                ' in Vvaleur match as a pattern, while plain text is compared as a whole value.
                ' The positional ? takes the parameter; OleDb ignores the name @valeur.
                CommandeBase.CommandText = "SELECT Seq FROM " + TtableChamp + " where " + TtableChamp + " like ?;"
                CommandeBase.Parameters.AddWithValue("@valeur", Vvaleur)
                MonReader = CommandeBase.ExecuteReader()
                ' Read moves to the first row, and HasRows tells whether the query returned any. A
                ' null Seq makes CInt throw, and the catch then returns 0.
                MonReader.Read()
                If MonReader.HasRows Then
                    Seq_ValeurExistante = CInt(MonReader(0))
                Else
                    Seq_ValeurExistante = 0
                End If
                MonReader.Close()
            End If
        Catch ex As Exception
            ' A failed query or conversion gives 0, the same as "not found", so callers cannot
            ' tell the two apart.
            Seq_ValeurExistante = 0
        End Try
        ConnexionBase.Close()
    End Function
    ''' <summary>
    ''' Reloads the current collection's records, optionally goes back to NUMCOURANT, refreshes the
    ''' totals and marks the recap as unfiltered. The outer Try swallows any error after the fill
    ''' without a message.
    ''' </summary>
    Public Sub AfficherToutRapide(Optional naviguer As Boolean = True)
        Try
            Try
                Try
                    ' The fill for the current collection is tried twice. If the second attempt
                    ' fails, the error is shown and the rest of the method still runs on
                    ' whatever data the table already holds.
                    Me.MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
                Catch ex As Exception
                    Me.MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
                End Try
            Catch ex As Exception
                MsgBox("Les fiches n'ont pas pu être relues :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Afficher tout")
            End Try

            ' Pass False to reload the list without moving to NUMCOURANT.
            If naviguer = True Then
                NaviguerVersFiche(NUMCOURANT)
            End If
            MonnaieTableAdapter.Dispose()
            LabelAfficherTout.Visible = False
            ' maj_total recounts after the reload. The recap variables then record that the full
            ' list is shown, with no filter value.
            maj_total()
            CHAMPS_FILTRE_RECAP = "Afficher tout"
            VALEUR_FILTRE_RECAP = ""
        Catch ex As Exception

        End Try

    End Sub

    Private Sub GénérerCatalogueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GénérerCatalogueToolStripMenuItem.Click
        Export_Catalogue.ShowDialog()
    End Sub


    ''' <summary>
    ''' Clicking the icon always reveals and focuses the search box, then searches if it already
    ''' holds a real query.
    ''' </summary>
    Private Sub PictureBoxSearch_Click(sender As Object, e As EventArgs) Handles PictureBoxSearch.Click
        TextBoxSearch.Visible = True
        TextBoxSearch.Focus()
        Dim chaine = Trim(TextBoxSearch.Text)
        ' A gray ForeColor marks the placeholder text, so the placeholder itself is never
        ' searched. A query shorter than two characters after trimming just restores the
        ' placeholder.
        If chaine.Length > 1 And TextBoxSearch.ForeColor <> Color.Gray Then
            rechercheRapide(chaine)
        Else
            SetPlaceholder(Me.TextBoxSearch, "Recherche rapide...")

        End If
    End Sub

    ' -------------------------------------
    ' Collections et numérotation
    ' -------------------------------------

    ''' <summary>
    ''' The names of the Sequence table's collections, read again from the base.
    ''' </summary>
    Private Function NomsDesCollections() As List(Of String)
        ' Refills the Sequence table on each call, so a name just created, deleted or renamed is
        ' seen, at the cost of one query per call.
        SequenceTableAdapter.Fill(MonnaieDBDataSet.Sequence)
        Return MonnaieDBDataSet.Sequence.Rows.Cast(Of DataRow).Select(Function(l) l("Collec").ToString).ToList
    End Function

    ''' <summary>
    ''' The existing collection of that name in any case, or Nothing after a message.
    ''' </summary>
    Private Function CollectionExistante(ByVal nom As String, ByVal titre As String) As String
        ' The match ignores case and returns the stored spelling: typing "timbres" finds "Timbres"
        ' and returns "Timbres".
        Dim existante As String = NomsDesCollections().FirstOrDefault(Function(n) String.Equals(n, nom, StringComparison.OrdinalIgnoreCase))
        If existante Is Nothing Then MsgBox("La collection " & nom & " n'existe pas.", MsgBoxStyle.Exclamation, titre)
        Return existante
    End Function

    ''' <summary>
    ''' Asks for a collection's name, listing the existing ones; "" when cancelled or left empty.
    ''' </summary>
    Private Function DemanderCollection(ByVal question As String, ByVal titre As String, ByVal defaut As String) As String
        ' InputBox returns "" on Cancel, which callers treat like an empty answer. The list of
        ' names comes from a fresh read.
        Return Trim(InputBox(question & vbCrLf & vbCrLf & "Collections existantes :" & vbCrLf & String.Join(vbCrLf, NomsDesCollections()), titre, defaut))
    End Function

    ''' <summary>
    ''' Makes nom the current collection (NCC) and shows its records. The records are read again
    ''' without being saved: the caller saves them before it changes the base.
    ''' </summary>
    Private Sub OuvrirCollection(ByVal nom As String)
        ' The name is set before the text box changes, because TextBoxCollecCourante_TextChanged
        ' reverts any text that differs from NOM_COLLEC_COURANTE.
        NOM_COLLEC_COURANTE = nom
        SaveSetting("MlongP", "ListItem", "NCC", NOM_COLLEC_COURANTE)
        TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE
        SequenceTableAdapter.Fill(MonnaieDBDataSet.Sequence)
        ' The filter is cleared and the label hidden, so the new collection opens unfiltered.
        MonnaieBindingSource.Filter = ""
        LabelAfficherTout.Visible = False
        ' AfficherToutRapide passes NUMCOURANT to NaviguerVersFiche, so -1 is sent instead of a
        ' record number from the previous collection.
        NUMCOURANT = -1
        AfficherToutRapide()
    End Sub

    Private Sub NouvelleCollectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouvelleCollectionToolStripMenuItem.Click
        Dim nom As String = DemanderCollection("Nom de la nouvelle collection :", "Nouvelle collection", "")
        If nom = "" Then Exit Sub
        ' The duplicate check ignores case, so with "Timbres" existing, "timbres" is refused.
        If NomsDesCollections().Contains(nom, StringComparer.OrdinalIgnoreCase) Then
            MsgBox("La collection " & nom & " existe déjà.", MsgBoxStyle.Exclamation, "Nouvelle collection")
            Exit Sub
        End If
        ' The current record is saved before the base changes, because OuvrirCollection reloads
        ' records without saving them.
        SaveEnregistrement()
        SequenceTableAdapter.CreerNewCollection(0, nom, "")
        OuvrirCollection(nom)
    End Sub

    ''' <summary>
    ''' Also runs on a mouse press in TextBoxCollecCourante, so clicking the box shows the same
    ''' prompt.
    ''' </summary>
    Private Sub OuvrirUneCollectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirUneCollectionToolStripMenuItem.Click, TextBoxCollecCourante.MouseDown
        Dim nom As String = DemanderCollection("Nom de la collection à ouvrir :", "Ouvrir une collection", NOM_COLLEC_COURANTE)
        ' Cancel, an empty answer or the current name change nothing.
        If nom = "" Or nom = NOM_COLLEC_COURANTE Then Exit Sub
        ' Replaces the typed name with the stored spelling, or stops after the "does not exist"
        ' message.
        nom = CollectionExistante(nom, "Ouvrir une collection")
        If nom Is Nothing Then Exit Sub
        SaveEnregistrement()
        OuvrirCollection(nom)
    End Sub

    Private Sub SupprimerUneCollectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerUneCollectionToolStripMenuItem.Click
        Dim nom As String = DemanderCollection("Nom de la collection à supprimer :", "Supprimer une collection", NOM_COLLEC_COURANTE)
        If nom = "" Then Exit Sub
        nom = CollectionExistante(nom, "Supprimer une collection")
        If nom Is Nothing Then Exit Sub
        ' The count in the question is read from the base for that collection. Anything but Yes
        ' cancels.
        If MsgBox("Supprimer la collection " & nom & " et ses " & MonnaieTableAdapter.CountCollecType(nom).Value & " fiche(s) ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Supprimer une collection") <> MsgBoxResult.Yes Then Exit Sub
        SaveEnregistrement()
        ' The collection's records are deleted first, then its Sequence row.
        MonnaieTableAdapter.SupprimerCollection(nom)
        SequenceTableAdapter.SupprimerCollection(nom)
        ' Only deleting the open collection forces a switch. CollecMax supplies the collection to
        ' open, and if it gives Nothing, an empty collection of the deleted name is created first.
        If nom = NOM_COLLEC_COURANTE Then
            ' Another collection opens, or a new empty one of that name when none is left.
            If SequenceTableAdapter.CollecMax Is Nothing Then SequenceTableAdapter.CreerNewCollection(0, nom, "")
            OuvrirCollection(SequenceTableAdapter.CollecMax.ToString)
        Else
            ' Another collection was deleted, so the current one stays open and only the list of
            ' names is refreshed.
            SequenceTableAdapter.Fill(MonnaieDBDataSet.Sequence)
        End If
    End Sub

    ''' <summary>
    ''' Renames the current collection only; the default answer is its present name.
    ''' </summary>
    Private Sub RenommerUneVidéothèqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenommerUneVidéothèqueToolStripMenuItem.Click
        Dim ancien As String = NOM_COLLEC_COURANTE
        Dim nom As String = Trim(InputBox("Nouveau nom de la collection " & ancien & " :", "Renommer la collection", ancien))
        If nom = "" Or nom = ancien Then Exit Sub
        ' The duplicate check is skipped when the names differ only by case, so "timbres" can be
        ' renamed to "Timbres". Any other clash with an existing name is refused.
        If Not String.Equals(nom, ancien, StringComparison.OrdinalIgnoreCase) And NomsDesCollections().Contains(nom, StringComparer.OrdinalIgnoreCase) Then
            MsgBox("La collection " & nom & " existe déjà.", MsgBoxStyle.Exclamation, "Renommer la collection")
            Exit Sub
        End If
        SaveEnregistrement()
        ' The records get the new name first, then the Sequence row, and the collection is
        ' reopened under that name.
        MonnaieTableAdapter.RenommerCollection(nom, ancien)
        SequenceTableAdapter.RenommerCollection(nom, ancien)
        OuvrirCollection(nom)
    End Sub

    ''' <summary>
    ''' Setting Text here raises TextChanged once more; the text then matches, so it stops after one
    ''' extra call.
    ''' </summary>
    Private Sub TextBoxCollecCourante_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCollecCourante.TextChanged
        ' The box shows the current collection and nothing else.
        If TextBoxCollecCourante.Text <> NOM_COLLEC_COURANTE Then TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE
    End Sub

    ''' <summary>
    ''' Deletes every record of every collection after a Yes. The collections themselves stay.
    ''' </summary>
    Private Sub RéinitialiserLaBaseDeDonnéeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RéinitialiserLaBaseDeDonnéeToolStripMenuItem.Click
        If MsgBox("Toutes les fiches de toutes les collections vont être supprimées." & vbCrLf & "Réinitialiser la base de données ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Réinitialiser la base de données") <> MsgBoxResult.Yes Then Exit Sub
        MonnaieTableAdapter.SupprimerTout()
        ' Each remaining collection gets MettreAJourSequence with 0 and its name. The list comes
        ' from a fresh read of Sequence.
        For Each collection As String In NomsDesCollections()
            SequenceTableAdapter.MettreAJourSequence(0, collection)
        Next
        ' Reopens the current collection, which now shows no records.
        OuvrirCollection(NOM_COLLEC_COURANTE)
    End Sub

    ''' <summary>
    ''' Shows the current collection's records that share a title, a title and year, or an EAN code.
    ''' Cancel or an empty answer does nothing.
    ''' </summary>
    Private Sub RechercheDeDoublonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechercheDeDoublonsToolStripMenuItem.Click
        Dim choix As String = Trim(InputBox("Afficher les fiches de la collection qui ont en commun :" & vbCrLf & "1 : le titre" & vbCrLf & "2 : le titre et l'année" & vbCrLf & "3 : le code EAN", "Recherche de doublons", "1"))
        If choix = "" Then Exit Sub
        SaveEnregistrement()
        ' "2" and "3" choose their queries; "1" and any other answer fall back to the title.
        Select Case choix
            Case "2"
                ' The current collection is passed for both of the query's parameters.
                MonnaieTableAdapter.FillByDoublonsTitreAnnee(MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE, NOM_COLLEC_COURANTE)
            Case "3"
                MonnaieTableAdapter.FillByDoublonsEAN(MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE, NOM_COLLEC_COURANTE)
            Case Else
                MonnaieTableAdapter.FillByDoublonsTitre(MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE, NOM_COLLEC_COURANTE)
        End Select
        ' The filter is cleared so every row the query returned is shown.
        MonnaieBindingSource.Filter = ""
        ' Sorting by the EAN or title column puts copies of the same value next to each other.
        MonnaieDataGridView.Sort(If(choix = "3", CodeEAN, Titre), System.ComponentModel.ListSortDirection.Ascending)
        ' The label stays visible while the grid holds a subset; AfficherToutRapide hides it
        ' again.
        LabelAfficherTout.Visible = True
        maj_total()
        ' An empty result is reported rather than left as a blank grid.
        If MonnaieBindingSource.Count = 0 Then MsgBox("Aucun doublon dans la collection " & NOM_COLLEC_COURANTE & ".", MsgBoxStyle.Information, "Recherche de doublons")
    End Sub

    ''' <summary>
    ''' Gives one field, the column of the grid's current cell, a new value in every record shown.
    ''' </summary>
    Private Sub ModificationsEnMasseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModificationsEnMasseToolStripMenuItem.Click
        ' The column comes from the current cell; with no current cell, colonne stays Nothing and
        ' the checks below stop the method.
        Dim colonne As DataGridViewColumn = If(MonnaieDataGridView.CurrentCell Is Nothing, Nothing, MonnaieDataGridView.CurrentCell.OwningColumn)
        ' Unbound columns, Seq and image columns are refused, and the message points to
        ' renumbering for Seq.
        If colonne Is Nothing OrElse colonne.DataPropertyName = "" OrElse colonne.DataPropertyName = "Seq" OrElse TypeOf colonne Is DataGridViewImageColumn Then
            MsgBox("Cliquez d'abord dans la grille sur une case de la colonne à modifier (le numéro se change par Renuméroter).", MsgBoxStyle.Information, "Modifications en masse")
            Exit Sub
        End If
        ' The current cell's shown value is the default answer. Cancel returns "", and the
        ' confirmation then offers to empty the field.
        Dim valeur As String = Trim(InputBox("Nouvelle valeur de « " & colonne.HeaderText & " » pour les " & MonnaieBindingSource.Count & " fiche(s) affichée(s) :", "Modifications en masse", MonnaieDataGridView.CurrentCell.FormattedValue.ToString))
        If MsgBox("Remplacer « " & colonne.HeaderText & " » par « " & valeur & " » dans les " & MonnaieBindingSource.Count & " fiche(s) affichée(s) ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Modifications en masse") <> MsgBoxResult.Yes Then Exit Sub
        SaveEnregistrement()
        Try
            ' ToList takes a copy of the shown rows first, so edits that re-filter or re-sort the
            ' binding source cannot change the set being looped over.
            For Each fiche As DataRowView In MonnaieBindingSource.List.Cast(Of DataRowView).ToList
                ' An empty value is stored as DBNull, not as an empty string.
                fiche.Row(colonne.DataPropertyName) = If(valeur = "", DBNull.Value, CObj(valeur))
            Next
            ' One Update call writes all the changed rows together.
            MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
        Catch ex As Exception
            ' On an error, RejectChanges reverts every pending change in the table, so the grid
            ' does not keep a half-applied edit.
            MonnaieDBDataSet.Monnaie.RejectChanges()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Modifications en masse")
        End Try
        ' The detail fields show the new value, so that no later save writes the old one back.
        MonnaieBindingSource.ResetBindings(False)
        ' maj_total recounts after the change.
        maj_total()
    End Sub

    ''' <summary>
    ''' Opens the renumbering dialog modally.
    ''' </summary>
    Private Sub DeplacerTSMenu_Click(sender As Object, e As EventArgs) Handles DeplacerTSMenu.Click
        RenumFiche.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the copy-to-another-collection dialog modally.
    ''' </summary>
    Private Sub TransfererTSMenu_Click(sender As Object, e As EventArgs) Handles TransfererTSMenu.Click
        CopierVersAutreBiblio.ShowDialog()
    End Sub

    ' Mono's grid selects the cell under a right click: the selection the context menu acts on is kept, as on .NET.
    Private SelectionAvantMenu As DataGridViewCell()

    ''' <summary>
    ''' A right press saves the current selection before the grid can change it, for
    ''' ContextMenuStrip2_Opening to restore.
    ''' </summary>
    Private Sub MonnaieDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles MonnaieDataGridView.MouseDown
        If e.Button = MouseButtons.Right Then SelectionAvantMenu = MonnaieDataGridView.SelectedCells.Cast(Of DataGridViewCell).ToArray()
    End Sub

    ''' <summary>
    ''' Reselects the saved cells, then drops the copy, so a menu opened without a right press (from
    ''' the keyboard, for instance) leaves the selection as it is.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        If SelectionAvantMenu Is Nothing Then Exit Sub
        For Each cellule As DataGridViewCell In SelectionAvantMenu
            cellule.Selected = True
        Next
        SelectionAvantMenu = Nothing
    End Sub

End Class
