' Lets the user move and widen the form's entry fields at run time and restores that layout later;
' it also holds toolbar commands, status-bar hints and a field filter. While AUTORISER_DRAG is on,
' each field's MouseDown picks a resize (pointer near the right edge) or a move, MouseMove applies
' it to the field and, when moving, to its paired label by the same amount, and MouseUp saves the
' final left/top or width with SaveSetting under the control's name. All fields share one set of
' gesture fields, so a gesture must run MouseDown, MouseMove, MouseUp, and only one runs at a
' time. PositionnerControles reads those settings back, and AppliquerFiltre builds a
' binding-source filter from field/value pairs and records it.
Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gate for every gesture: the MouseDown and MouseMove handlers return at once while it is
    ''' False, and ToolStripMenuItem22 flips it. MouseUp does not test it, but the flags MouseUp
    ''' acts on can only be set while it is True.
    ''' </summary>
    Public AUTORISER_DRAG As Boolean
    ''' <summary>
    ''' Set by a MouseDown outside the right-edge zone and cleared by the matching MouseUp; shared
    ''' by all fields, so only one field can be moved at a time.
    ''' </summary>
    Private isDragging As Boolean
    ''' <summary>
    ''' Point inside the field where the button went down (client coordinates); a move shifts the
    ''' field so the pointer stays on this point.
    ''' </summary>
    Private offsetX As Integer
    Private offsetY As Integer
    ''' <summary>
    ''' Set by a MouseDown near the right edge; while set, MouseMove changes only the width and
    ''' MouseUp saves only the width.
    ''' </summary>
    Private isResizing As Boolean
    ''' <summary>
    ''' startX and startWidth are captured at MouseDown; the new width is always computed from them,
    ''' never from the previous MouseMove.
    ''' </summary>
    Private startX As Integer
    Private startWidth As Integer
    ''' <summary>
    ''' Set to True by PositionnerControles when at least one saved left, width or height was
    ''' applied; no code here resets it to False.
    ''' </summary>
    Public EXIST_DEPLACEMENTS As Boolean

    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtBoxPosition As TextBox
    Friend WithEvents TxtBoxPage As TextBox
    Friend WithEvents TxtboxDiametre As TextBox
    Friend WithEvents TextBoxClasseur As TextBox
    Friend WithEvents TextBoxParticularite As TextBox
    Friend WithEvents TextBoxGraveur As TextBox
    Friend WithEvents ValeurEstimeeTextBox As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBoxEAN As TextBox

    ''' <summary>
    ''' Restores the layout saved by the MouseUp handlers from the per-user "SolriNix" settings,
    ''' using the control's Name as the section. Controls nested inside a container such as
    ''' GroupBox1 are not reached, because only Me.Controls is walked.
    ''' </summary>
    Private Sub PositionnerControles()
        Try
            ' Counts only what the settings changed: lefts (a saved top is applied but not
            ' counted), widths, and heights of the two multi-line fields.
            Dim nbPositionsModifiees As Integer = 0
            Dim NbLargeursModifiees As Integer = 0
            Dim NbHauteursModifiees As Integer = 0
            ' Only the form's direct children are visited, and only the eight listed control
            ' types; any other type keeps its designer layout.
            For Each controle As Control In Me.Controls
                If TypeOf controle Is TextBox Or TypeOf controle Is Label Or TypeOf controle Is Button Or TypeOf controle Is ComboBox Or TypeOf controle Is DateTimePicker Or TypeOf controle Is GroupBox Or TypeOf controle Is CheckBox Or TypeOf controle Is PictureBox Then
                    ' These three names are skipped even when a setting exists for them.
                    If controle.Name <> "CheckBoxPrétéCaché" And controle.Name <> "GroupBox1" And controle.Name <> "TextBoxReperePourCentrerImage" Then
                        ' GetSetting returns an empty string when the key was never saved, so each
                        ' property is changed only if a value was stored; the "0" default below is
                        ' then never used.
                        If GetSetting("SolriNix", controle.Name, "left") <> "" Then
                            ' A stored value that CInt cannot convert throws, which jumps to the
                            ' Catch and leaves every later control in its designer position.
                            controle.Left = CInt(GetSetting("SolriNix", controle.Name, "left", "0"))
                            nbPositionsModifiees += 1
                        End If
                        If GetSetting("SolriNix", controle.Name, "top") <> "" Then
                            controle.Top = CInt(GetSetting("SolriNix", controle.Name, "top", "0"))
                        End If
                        If GetSetting("SolriNix", controle.Name, "width") <> "" Then
                            controle.Width = CInt(GetSetting("SolriNix", controle.Name, "width", "0"))
                            NbLargeursModifiees += 1
                        End If
                        ' Height is restored only for these two names; every other control keeps
                        ' its designer height.
                        If controle.Name = "NotesTextBox" Or controle.Name = "TextBoxCommentaires" Then
                            If GetSetting("SolriNix", controle.Name, "height") <> "" Then
                                controle.Height = CInt(GetSetting("SolriNix", controle.Name, "height", "0"))
                                NbHauteursModifiees += 1
                            End If
                        End If
                    End If
                End If
            Next
            ' Example: one field with a saved left and width gives 1 + 1 + 0 = 2, so the flag is
            ' set and the three counts are passed to EnvoyerPHP2 as one "|"-separated string; with
            ' no saved value nothing is sent.
            If nbPositionsModifiees + NbLargeursModifiees + NbHauteursModifiees > 0 Then
                EXIST_DEPLACEMENTS = True
                EnvoyerPHP2("NbpositionsModifiees:" & nbPositionsModifiees.ToString & "|NbLargeursModifiees:" & NbLargeursModifiees.ToString & "|NbHauteursModifiees:" & NbHauteursModifiees.ToString, "")
            End If
        Catch ex As Exception
            ' Any exception from reading or converting a setting ends the loop here, with the
            ' error message passed to EnvoyerPHP2.
            EnvoyerPHP2("Erreur-Position:", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a gesture on TextBoxParticularite with the left button only; other buttons leave both
    ''' flags False, so MouseMove then only updates the cursor.
    ''' </summary>
    Private Sub TextBoxParticularite_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                ' Width at press time; MouseMove adds the pointer's horizontal travel to it.
                startWidth = TextBoxParticularite.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                ' The form's cursor shows the move for the rest of the drag; MouseUp restores it.
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxParticularite_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        ' Resize wins over drag; the two flags are never both set by one MouseDown.
        If isResizing Then
            ' e.X is relative to the field, whose Left does not change during a resize, so the
            ' width follows the pointer. Example: startWidth 100, startX 96, e.X 130 gives 100 +
            ' 34 = 134.
            Dim newWidth As Integer = startWidth + (e.X - startX)
            ' Widths of 10 or less are ignored, so the field cannot shrink to nothing; the last
            ' accepted width stays.
            If newWidth > 10 Then TextBoxParticularite.Width = newWidth
        ElseIf isDragging Then
            ' The label is raised first, then the field, so the field ends above its label and
            ' both above any control they pass over.
            Label14.BringToFront()
            TextBoxParticularite.BringToFront()
            ' e.X - offsetX is how far the pointer has slipped from the grab point. Example:
            ' grabbed at offsetX 12, next event at e.X 20 moves Left by 8, putting the pointer
            ' back at 12 inside the field.
            TextBoxParticularite.Left = e.X + TextBoxParticularite.Left - offsetX
            TextBoxParticularite.Top = e.Y + TextBoxParticularite.Top - offsetY
            ' Label14 moves by the same delta, computed from the same e.X, so the gap between
            ' label and field stays constant.
            Label14.Left = e.X + Label14.Left - offsetX
            Label14.Top = e.Y + Label14.Top - offsetY
        Else
            ' With no gesture in progress only the cursor changes, hinting which gesture a press
            ' here would start.
            If IsNearRightEdge(sender, e.X) Then
                TextBoxParticularite.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                TextBoxParticularite.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxParticularite_MouseUp(sender As Object, e As MouseEventArgs)
        ' Left/top of both the field and its label are written, because PositionnerControles
        ' restores each control by its own name.
        If isDragging Then
            TextBoxParticularite.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            SaveSetting("SolriNix", "TextBoxParticularite", "left", CStr(TextBoxParticularite.Left))
            SaveSetting("SolriNix", "TextBoxParticularite", "top", CStr(TextBoxParticularite.Top))
            SaveSetting("SolriNix", "Label14", "left", CStr(Label14.Left))
            SaveSetting("SolriNix", "Label14", "top", CStr(Label14.Top))
        End If
        If isResizing Then
            isResizing = False
            ' Only the width is saved after a resize; the position did not change.
            SaveSetting("SolriNix", "TextBoxParticularite", "width", CStr(TextBoxParticularite.Width))
        End If
    End Sub

    ''' <summary>
    ''' Same gesture logic as TextBoxParticularite, applied to TxtboxDiametre with Label7 as its
    ''' paired label.
    ''' </summary>
    Private Sub TxtboxDiametre_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = TxtboxDiametre.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TxtboxDiametre_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            ' Same minimum width of more than 10 as the other fields.
            If newWidth > 10 Then TxtboxDiametre.Width = newWidth
        ElseIf isDragging Then
            Label7.BringToFront()
            TxtboxDiametre.BringToFront()
            TxtboxDiametre.Left = e.X + TxtboxDiametre.Left - offsetX
            TxtboxDiametre.Top = e.Y + TxtboxDiametre.Top - offsetY
            ' Label7 follows the field by the same pointer delta.
            Label7.Left = e.X + Label7.Left - offsetX
            Label7.Top = e.Y + Label7.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                TxtboxDiametre.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                TxtboxDiametre.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TxtboxDiametre_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            TxtboxDiametre.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' The section names are written as literals and must equal the controls' Name, or
            ' PositionnerControles will not find them.
            SaveSetting("SolriNix", "TxtboxDiametre", "left", CStr(TxtboxDiametre.Left))
            SaveSetting("SolriNix", "TxtboxDiametre", "top", CStr(TxtboxDiametre.Top))
            SaveSetting("SolriNix", "Label7", "left", CStr(Label7.Left))
            SaveSetting("SolriNix", "Label7", "top", CStr(Label7.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TxtboxDiametre", "width", CStr(TxtboxDiametre.Width))
        End If
    End Sub

    ''' <summary>
    ''' This field's three handlers are wired with Handles; the gesture logic matches the other
    ''' fields, with Label6 as its label.
    ''' </summary>
    Private Sub txtboxNbTirages_MouseDown(sender As Object, e As MouseEventArgs) Handles txtboxNbTirages.MouseDown
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = txtboxNbTirages.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub txtboxNbTirages_MouseMove(sender As Object, e As MouseEventArgs) Handles txtboxNbTirages.MouseMove
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then txtboxNbTirages.Width = newWidth
        ElseIf isDragging Then
            Label6.BringToFront()
            txtboxNbTirages.BringToFront()
            ' Moves txtboxNbTirages by the pointer's travel from the grab point, then Label6 by
            ' the same amount.
            txtboxNbTirages.Left = e.X + txtboxNbTirages.Left - offsetX
            txtboxNbTirages.Top = e.Y + txtboxNbTirages.Top - offsetY
            Label6.Left = e.X + Label6.Left - offsetX
            Label6.Top = e.Y + Label6.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                txtboxNbTirages.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                txtboxNbTirages.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub txtboxNbTirages_MouseUp(sender As Object, e As MouseEventArgs) Handles txtboxNbTirages.MouseUp
        If isDragging Then
            txtboxNbTirages.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Saves the dropped positions of txtboxNbTirages and Label6 under their own names.
            SaveSetting("SolriNix", "txtboxNbTirages", "left", CStr(txtboxNbTirages.Left))
            SaveSetting("SolriNix", "txtboxNbTirages", "top", CStr(txtboxNbTirages.Top))
            SaveSetting("SolriNix", "Label6", "left", CStr(Label6.Left))
            SaveSetting("SolriNix", "Label6", "top", CStr(Label6.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "txtboxNbTirages", "width", CStr(txtboxNbTirages.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for txtBoxPosition; Label11 is the label that moves with it.
    ''' </summary>
    Private Sub txtBoxPosition_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = txtBoxPosition.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub txtBoxPosition_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then txtBoxPosition.Width = newWidth
        ElseIf isDragging Then
            Label11.BringToFront()
            txtBoxPosition.BringToFront()
            ' Same delta rule as the other fields, shared with Label11 below.
            txtBoxPosition.Left = e.X + txtBoxPosition.Left - offsetX
            txtBoxPosition.Top = e.Y + txtBoxPosition.Top - offsetY
            Label11.Left = e.X + Label11.Left - offsetX
            Label11.Top = e.Y + Label11.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                txtBoxPosition.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                txtBoxPosition.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub txtBoxPosition_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            txtBoxPosition.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Field and label positions are saved together so they are restored as a pair.
            SaveSetting("SolriNix", "txtBoxPosition", "left", CStr(txtBoxPosition.Left))
            SaveSetting("SolriNix", "txtBoxPosition", "top", CStr(txtBoxPosition.Top))
            SaveSetting("SolriNix", "Label11", "left", CStr(Label11.Left))
            SaveSetting("SolriNix", "Label11", "top", CStr(Label11.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "txtBoxPosition", "width", CStr(txtBoxPosition.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for TextBoxClasseur; Label20 moves with it.
    ''' </summary>
    Private Sub TextBoxClasseur_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = TextBoxClasseur.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxClasseur_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then TextBoxClasseur.Width = newWidth
        ElseIf isDragging Then
            Label20.BringToFront()
            TextBoxClasseur.BringToFront()
            ' Field and Label20 shift by the same e.X - offsetX and e.Y - offsetY.
            TextBoxClasseur.Left = e.X + TextBoxClasseur.Left - offsetX
            TextBoxClasseur.Top = e.Y + TextBoxClasseur.Top - offsetY
            Label20.Left = e.X + Label20.Left - offsetX
            Label20.Top = e.Y + Label20.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                TextBoxClasseur.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                TextBoxClasseur.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxClasseur_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            TextBoxClasseur.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Saved under "TextBoxClasseur" and "Label20", read back by PositionnerControles.
            SaveSetting("SolriNix", "TextBoxClasseur", "left", CStr(TextBoxClasseur.Left))
            SaveSetting("SolriNix", "TextBoxClasseur", "top", CStr(TextBoxClasseur.Top))
            SaveSetting("SolriNix", "Label20", "left", CStr(Label20.Left))
            SaveSetting("SolriNix", "Label20", "top", CStr(Label20.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TextBoxClasseur", "width", CStr(TextBoxClasseur.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for ValeurEstimeeTextBox; Label21 moves with it.
    ''' </summary>
    Private Sub ValeurEstimeeTextBox_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = ValeurEstimeeTextBox.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub ValeurEstimeeTextBox_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then ValeurEstimeeTextBox.Width = newWidth
        ElseIf isDragging Then
            Label21.BringToFront()
            ValeurEstimeeTextBox.BringToFront()
            ' ValeurEstimeeTextBox and Label21 shift by the same pointer delta.
            ValeurEstimeeTextBox.Left = e.X + ValeurEstimeeTextBox.Left - offsetX
            ValeurEstimeeTextBox.Top = e.Y + ValeurEstimeeTextBox.Top - offsetY
            Label21.Left = e.X + Label21.Left - offsetX
            Label21.Top = e.Y + Label21.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                ValeurEstimeeTextBox.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                ValeurEstimeeTextBox.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub ValeurEstimeeTextBox_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            ValeurEstimeeTextBox.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Field and Label21 positions are stored on release.
            SaveSetting("SolriNix", "ValeurEstimeeTextBox", "left", CStr(ValeurEstimeeTextBox.Left))
            SaveSetting("SolriNix", "ValeurEstimeeTextBox", "top", CStr(ValeurEstimeeTextBox.Top))
            SaveSetting("SolriNix", "Label21", "left", CStr(Label21.Left))
            SaveSetting("SolriNix", "Label21", "top", CStr(Label21.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "ValeurEstimeeTextBox", "width", CStr(ValeurEstimeeTextBox.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for QuantitéTextBox; Label22 moves with it. The accented name is used as is,
    ''' including as the settings section.
    ''' </summary>
    Private Sub QuantitéTextBox_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = QuantitéTextBox.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub QuantitéTextBox_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then QuantitéTextBox.Width = newWidth
        ElseIf isDragging Then
            Label22.BringToFront()
            QuantitéTextBox.BringToFront()
            ' QuantitéTextBox and Label22 shift by the same pointer delta.
            QuantitéTextBox.Left = e.X + QuantitéTextBox.Left - offsetX
            QuantitéTextBox.Top = e.Y + QuantitéTextBox.Top - offsetY
            Label22.Left = e.X + Label22.Left - offsetX
            Label22.Top = e.Y + Label22.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                QuantitéTextBox.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                QuantitéTextBox.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub QuantitéTextBox_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            QuantitéTextBox.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' The section name keeps the accent so it matches controle.Name when the layout is
            ' restored.
            SaveSetting("SolriNix", "QuantitéTextBox", "left", CStr(QuantitéTextBox.Left))
            SaveSetting("SolriNix", "QuantitéTextBox", "top", CStr(QuantitéTextBox.Top))
            SaveSetting("SolriNix", "Label22", "left", CStr(Label22.Left))
            SaveSetting("SolriNix", "Label22", "top", CStr(Label22.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "QuantitéTextBox", "width", CStr(QuantitéTextBox.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for TxtBoxPage; Label9 moves with it.
    ''' </summary>
    Private Sub TxtBoxPage_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = TxtBoxPage.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TxtBoxPage_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then TxtBoxPage.Width = newWidth
        ElseIf isDragging Then
            Label9.BringToFront()
            TxtBoxPage.BringToFront()
            ' TxtBoxPage and Label9 shift by the same pointer delta.
            TxtBoxPage.Left = e.X + TxtBoxPage.Left - offsetX
            TxtBoxPage.Top = e.Y + TxtBoxPage.Top - offsetY
            Label9.Left = e.X + Label9.Left - offsetX
            Label9.Top = e.Y + Label9.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                TxtBoxPage.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                TxtBoxPage.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TxtBoxPage_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            TxtBoxPage.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Field and Label9 positions are stored on release.
            SaveSetting("SolriNix", "TxtBoxPage", "left", CStr(TxtBoxPage.Left))
            SaveSetting("SolriNix", "TxtBoxPage", "top", CStr(TxtBoxPage.Top))
            SaveSetting("SolriNix", "Label9", "left", CStr(Label9.Left))
            SaveSetting("SolriNix", "Label9", "top", CStr(Label9.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TxtBoxPage", "width", CStr(TxtBoxPage.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for TextBoxGraveur; Label16 moves with it.
    ''' </summary>
    Private Sub TextBoxGraveur_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = TextBoxGraveur.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxGraveur_MouseMove(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If isResizing Then
            Dim newWidth As Integer = startWidth + (e.X - startX)
            If newWidth > 10 Then TextBoxGraveur.Width = newWidth
        ElseIf isDragging Then
            Label16.BringToFront()
            TextBoxGraveur.BringToFront()
            ' TextBoxGraveur and Label16 shift by the same pointer delta.
            TextBoxGraveur.Left = e.X + TextBoxGraveur.Left - offsetX
            TextBoxGraveur.Top = e.Y + TextBoxGraveur.Top - offsetY
            Label16.Left = e.X + Label16.Left - offsetX
            Label16.Top = e.Y + Label16.Top - offsetY
        Else
            If IsNearRightEdge(sender, e.X) Then
                TextBoxGraveur.Cursor = Cursors.SizeWE ' curseur redimensionnement horizontal
            Else
                TextBoxGraveur.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub
    Private Sub TextBoxGraveur_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            TextBoxGraveur.BringToFront()
            isDragging = False
            Me.Cursor = Cursors.Default
            ' Field and Label16 positions are stored on release.
            SaveSetting("SolriNix", "TextBoxGraveur", "left", CStr(TextBoxGraveur.Left))
            SaveSetting("SolriNix", "TextBoxGraveur", "top", CStr(TextBoxGraveur.Top))
            SaveSetting("SolriNix", "Label16", "left", CStr(Label16.Left))
            SaveSetting("SolriNix", "Label16", "top", CStr(Label16.Top))
        End If
        If isResizing Then
            isResizing = False
            SaveSetting("SolriNix", "TextBoxGraveur", "width", CStr(TextBoxGraveur.Width))
        End If
    End Sub

    ''' <summary>
    ''' Gesture start for TextBoxEAN, with the same resize/move choice as the other fields; it only
    ''' sets the shared flags and grab point.
    ''' </summary>
    Private Sub TextBoxEAN_MouseDown(sender As Object, e As MouseEventArgs)
        If Not AUTORISER_DRAG Then Exit Sub
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Redimensionnement
                isResizing = True
                startX = e.X
                startWidth = TextBoxEAN.Width
            Else
                ' Déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' The current record is saved before the modal filter dialog opens, and ShowDialog blocks
    ''' until that dialog closes.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        SaveEnregistrement()
        Filtres.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same order as the full filter: save first, then open the simple filter modally.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        SaveEnregistrement()
        FiltreSimples.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        SaveEnregistrement()
        ' The tab is selected on the same default Options instance that is then shown, so the
        ' dialog opens on the first page.
        Options.TabControl1.SelectTab(0)
        Options.ShowDialog()
    End Sub

    Private Sub LibéllésPersonnalisésToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LibéllésPersonnalisésToolStripMenuItem.Click
        ' Opens the same Options dialog directly on the page at tab index 4, without calling
        ' SaveEnregistrement.
        Options.TabControl1.SelectTab(4)
        Options.ShowDialog()
    End Sub

    ''' <summary>
    ''' "Déplacer les champs": while checked, the fields are moved (drag) and widened (drag of the
    ''' right edge); each gesture is saved and PositionnerControles restores it at start.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        ' Turning this off mid-gesture stops MouseMove from applying changes, but the next MouseUp
        ' still clears the flags and saves the current values.
        AUTORISER_DRAG = Not AUTORISER_DRAG
        ToolStripMenuItem22.Checked = AUTORISER_DRAG
    End Sub

    ''' <summary>
    ''' One status-bar label reused for every command hint; it is added to StatusStrip1 lazily on
    ''' the first hover.
    ''' </summary>
    Private ReadOnly LabelAide As New ToolStripStatusLabel

    Private Sub Commandes_MouseHover(sender As Object, e As EventArgs) Handles ToolStripButton7.MouseHover, ToolStripButton8.MouseHover, ToolStripButton9.MouseHover, ToolStripButton12.MouseHover, ToolStripMenuItem11.MouseHover, ToolStripMenuItem12.MouseHover, ToolStripMenuItem22.MouseHover
        Dim commande As ToolStripItem = CType(sender, ToolStripItem)
        ' Owner stays Nothing until the label is added to a strip, so this adds it exactly once.
        If LabelAide.Owner Is Nothing Then StatusStrip1.Items.Add(LabelAide)
        ' Shows the tooltip text when the command has one, otherwise its caption.
        LabelAide.Text = If(commande.ToolTipText <> "", commande.ToolTipText, commande.Text)
    End Sub

    Private Sub Commandes_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripButton7.MouseLeave, ToolStripButton8.MouseLeave, ToolStripButton9.MouseLeave, ToolStripButton12.MouseLeave, ToolStripMenuItem11.MouseLeave, ToolStripMenuItem12.MouseLeave, ToolStripMenuItem22.MouseLeave
        ' Only the text is cleared; the label stays in the status strip for the next hover.
        LabelAide.Text = ""
    End Sub

    ''' <summary>
    ''' Filtres and FiltreSimples: shows the records of the collection whose fields (grid column
    ''' names, joined by "|") each contain their value (joined by "|" in the same order).
    ''' RéappliquerDerniereRecherche finds them in CHAMPS_FILTRE and VALEUR_FILTRE when
    ''' DERNIERE_RECHERCHE is "filtre".
    ''' </summary>
    Public Sub AppliquerFiltre(ByVal champs As String, ByVal valeurs As String)
        ' Pairs are matched by index, so values must give at least as many parts as fields: fewer
        ' throws on v(i), and extra values are ignored in the filter but still appear in
        ' VALEUR_FILTRE_RECAP.
        Dim c() As String = champs.Split("|"c), v() As String = valeurs.Split("|"c)
        Dim criteres As New List(Of String), titres As New List(Of String)
        For i As Integer = 0 To c.Length - 1
            ' Each field must be a column Name of MonnaieDataGridView; the filter itself uses that
            ' column's DataPropertyName, which can differ from the Name.
            Dim colonne As DataGridViewColumn = MonnaieDataGridView.Columns(c(i))
            ' In a filter expression a quote is doubled and the wildcards are put in brackets.
            Dim texte As String = System.Text.RegularExpressions.Regex.Replace(v(i).Replace("'", "''"), "[\[\]*%]", "[$0]")
            ' CONVERT to String lets LIKE test number and date columns too, and the surrounding %
            ' make it a "contains" test. Example: fields "A|B", values "x|12" give CONVERT([A],
            ' 'System.String') LIKE '%x%' AND CONVERT([B], 'System.String') LIKE '%12%'.
            criteres.Add("CONVERT([" & colonne.DataPropertyName & "], 'System.String') LIKE '%" & texte & "%'")
            titres.Add(colonne.HeaderText)
        Next
        ' AfficherTout(False) runs first; the new Filter is assigned after it.
        AfficherTout(False)
        ' Criteria are joined with AND, so a row must satisfy every field/value pair.
        MonnaieBindingSource.Filter = String.Join(" AND ", criteres)
        DERNIERE_RECHERCHE = "filtre"
        ' The raw, unescaped strings are kept so the search can be applied again later through
        ' this same method.
        CHAMPS_FILTRE = champs
        VALEUR_FILTRE = valeurs
        ' Readable recap for display: column header texts and the unescaped values, each joined
        ' with ", ".
        CHAMPS_FILTRE_RECAP = String.Join(", ", titres)
        VALEUR_FILTRE_RECAP = String.Join(", ", v)
        LabelAfficherTout.Visible = True
        ' Called after the Filter is set, so it runs against the filtered binding source.
        maj_total()
    End Sub
End Class
