' Lets the user move and resize fields of the Accueil form with the mouse while AUTORISER_DRAG is
' set, and stores each new place and size with SaveSetting under the SolriNix application name,
' one section per control. Every draggable control follows the same cycle: MouseDown picks a mode
' from where the press lands and records start values, MouseMove applies that mode, and MouseUp
' clears it and writes left, top, width or height. The mode flags and start values are shared by
' all these controls, so only one gesture can run at a time. Menu handlers open the site-choice
' and backup dialogs, launch shop searches for the current title, and save state when the form
' closes.
Imports System
Imports Newtonsoft.Json
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Security.Permissions
Imports System.Net.Mail
Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checked value of the checkbox being dragged, read at its MouseDown; shared by the three
    ''' draggable checkboxes and written back at MouseUp when the box has moved.
    ''' </summary>
    Private initialCheckedState As Boolean
    ''' <summary>
    ''' The place of the control being dragged, read at MouseDown, to tell at MouseUp whether it
    ''' has moved.
    ''' </summary>
    Private initialPosition As Point
    ''' <summary>
    ''' Pointer Y and control height when a bottom-edge resize begins; MouseMove computes the new
    ''' height as startHeight plus how far the pointer has gone down since then.
    ''' </summary>
    Private startY As Integer
    Private startHeight As Integer
    ''' <summary>
    ''' True from a bottom-edge press until MouseUp; only the comments and notes boxes set it, and
    ''' their MouseMove tests it after the width flag, so a width resize takes priority.
    ''' </summary>
    Private isResizingV As Boolean

    ''' <summary>
    ''' Controls moved or resized below; each numbered label travels with the box it captions
    ''' (Label10 with txtboxRangee, Label15 with TextBoxEtat, Label2 with TextBoxEAN) and gets its
    ''' own saved place.
    ''' </summary>
    Friend WithEvents txtboxRangee As TextBox
    Friend WithEvents txtboxPoid As TextBox
    Friend WithEvents CheckBoxPercee As CheckBox
    Friend WithEvents NotesLabel As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label2 As Label

    ''' <summary>
    ''' Runs the mode chosen at MouseDown: the width follows the pointer, or the box and Label2
    ''' shift together, or, with no gesture running, only the cursor shape changes to show what a
    ''' press would do.
    ''' </summary>
    Private Sub TextBoxEAN_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If

        If isResizing Then
            With TextBoxEAN
                ' e.X is in the box's own coordinates and a resize leaves Left unchanged, so the
                ' pointer's travel since the press adds straight to the width: a box 120 px wide
                ' pressed at X 117 with the pointer now at X 150 becomes 153 px wide.
                Dim newWidth As Integer = startWidth + (e.X - startX)
                ' Widths of 10 or less are skipped, so the box keeps its last width instead of
                ' shrinking to nothing; dragging back out past 10 resumes resizing.
                If newWidth > 10 Then
                    .Width = newWidth
                End If
            End With

        ElseIf isDragging Then
            ' The pointer's distance from the grab point; since e is relative to the box, which
            ' moves under the pointer, adding this to Left keeps the grab point under it. Grabbed
            ' at X 20 with Left 100, pointer now at X 25 gives 5 and Left 105; the next event then
            ' reads X 20 and moves nothing.
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            ' Label first, then box, so the box ends up above its label where the two overlap
            ' during the move.
            Label2.BringToFront()
            TextBoxEAN.BringToFront()
            ' Déplacer le Label
            TextBoxEAN.Left = relativeX + TextBoxEAN.Left
            TextBoxEAN.Top = relativeY + TextBoxEAN.Top
            ' The label gets the very same shift as the box, so their distance apart never changes
            ' while dragging.
            Label2.Left = relativeX + Label2.Left
            Label2.Top = relativeY + Label2.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                TextBoxEAN.Cursor = Cursors.SizeWE
            Else
                TextBoxEAN.Cursor = Cursors.SizeAll
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ends either gesture; the two flags are tested independently, and each value is stored in the
    ''' SolriNix settings with the control's name as section and left, top or width as key.
    ''' </summary>
    Private Sub TextBoxEAN_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If isDragging Then
            TextBoxEAN.BringToFront()

            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "TextBoxEAN", "left", TextBoxEAN.Left)
            SaveSetting("SolriNix", "TextBoxEAN", "top", TextBoxEAN.Top)
            SaveSetting("SolriNix", "Label2", "left", Label2.Left)
            SaveSetting("SolriNix", "Label2", "top", Label2.Top)
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "TextBoxEAN", "width", TextBoxEAN.Width)
        End If

    End Sub

    ''' <summary>
    ''' Picks the gesture from where the left press lands: near the right edge starts a width resize
    ''' from the current width, anywhere else a move that remembers the grab point. Other buttons
    ''' start nothing.
    ''' </summary>
    Private Sub TextBoxEtat_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxEtat.MouseDown
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement
                isResizing = True
                ' Start values for MouseMove, which measures every width change from this press
                ' rather than from the previous event.
                startX = e.X
                startWidth = TextBoxEtat.Width
            Else
                ' Démarrer le déplacement
                isDragging = True
                ' Grab point inside the box, used by each later MouseMove to compute how far the
                ' box must shift.
                offsetX = e.X
                offsetY = e.Y
                ' The form cursor is set here and put back to the default at MouseUp after a move.
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three modes as the EAN box, with Label15 carried along during a move.
    ''' </summary>
    Private Sub TextBoxEtat_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxEtat.MouseMove
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If

        If isResizing Then
            With TextBoxEtat
                ' Measured from the press, as in the other boxes; widths of 10 or less are
                ' ignored.
                Dim newWidth As Integer = startWidth + (e.X - startX)
                If newWidth > 10 Then
                    .Width = newWidth
                End If
            End With

        ElseIf isDragging Then
            ' Déplacer le Label
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            ' Label first, then the box, so the box stays on top of its caption.
            Label15.BringToFront()
            TextBoxEtat.BringToFront()
            TextBoxEtat.Left = relativeX + TextBoxEtat.Left
            TextBoxEtat.Top = relativeY + TextBoxEtat.Top
            Label15.Left = relativeX + Label15.Left
            Label15.Top = relativeY + Label15.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                TextBoxEtat.Cursor = Cursors.SizeWE
            Else
                TextBoxEtat.Cursor = Cursors.SizeAll
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves the box and Label15 places after a move, or the box width after a resize; the box is
    ''' brought to the front once more before saving.
    ''' </summary>
    Private Sub TextBoxEtat_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxEtat.MouseUp
        If isDragging Then
            TextBoxEtat.BringToFront()
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "TextBoxEtat", "left", TextBoxEtat.Left)
            SaveSetting("SolriNix", "TextBoxEtat", "top", TextBoxEtat.Top)
            SaveSetting("SolriNix", "Label15", "left", Label15.Left)
            SaveSetting("SolriNix", "Label15", "top", Label15.Top)
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "TextBoxEtat", "width", TextBoxEtat.Width)
        End If

    End Sub
    ' >>>>>>>>>>> TextBoxRangee <<<<<<<<<<<<<<<
    Private Sub txtboxRangee_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Left press near the right edge starts a width resize, any other left press a move of the
        ' box together with Label10; nothing starts while AUTORISER_DRAG is off.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = txtboxRangee.Width
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' The width follows the pointer, or the box and Label10 shift together, or the cursor shows
    ''' what a press here would do.
    ''' </summary>
    Private Sub txtboxRangee_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If

        If isResizing Then
            With txtboxRangee
                Dim newWidth As Integer = startWidth + (e.X - startX)
                If newWidth > 10 Then
                    .Width = newWidth              ' Redimensionner la largeur
                End If
            End With

        ElseIf isDragging Then
            ' Déplacer le Label
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            Label10.BringToFront()
            txtboxRangee.BringToFront()
            txtboxRangee.Left = relativeX + txtboxRangee.Left
            txtboxRangee.Top = relativeY + txtboxRangee.Top
            Label10.Left = relativeX + Label10.Left
            Label10.Top = relativeY + Label10.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                txtboxRangee.Cursor = Cursors.SizeWE
            Else
                txtboxRangee.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the box and Label10 places after a move, or only the box width after a resize.
    ''' </summary>
    Private Sub txtboxRangee_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If isDragging Then
            txtboxRangee.BringToFront()
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "txtboxRangee", "left", txtboxRangee.Left)
            SaveSetting("SolriNix", "txtboxRangee", "top", txtboxRangee.Top)
            SaveSetting("SolriNix", "Label10", "left", Label10.Left)
            SaveSetting("SolriNix", "Label10", "top", Label10.Top)
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "txtboxRangee", "width", txtboxRangee.Width)
        End If
    End Sub

    ' >>>>>>>>>>> TextBoxRecompense <<<<<<<<<<<<<<<
    Private Sub TextBoxRecompense_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRecompense.MouseDown
        ' Resize or move for the reward box, whose caption is Label4; the edge test decides the
        ' mode as in the other text boxes.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = TextBoxRecompense.Width
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Width follows the pointer from the press, or the box and Label4 shift by the same amount, or
    ''' the hover cursor is updated.
    ''' </summary>
    Private Sub TextBoxRecompense_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRecompense.MouseMove
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If isResizing Then
            ' Redimensionner la largeur
            With TextBoxRecompense
                Dim newWidth As Integer = startWidth + (e.X - startX)
                If newWidth > 10 Then
                    .Width = newWidth
                End If
            End With

        ElseIf isDragging Then
            ' Déplacer le Label 
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            Label4.BringToFront()
            TextBoxRecompense.BringToFront()
            TextBoxRecompense.Left = relativeX + TextBoxRecompense.Left
            TextBoxRecompense.Top = relativeY + TextBoxRecompense.Top
            Label4.Left = relativeX + Label4.Left
            Label4.Top = relativeY + Label4.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                TextBoxRecompense.Cursor = Cursors.SizeWE
            Else
                TextBoxRecompense.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the box and Label4 places after a move, or the box width after a resize.
    ''' </summary>
    Private Sub TextBoxRecompense_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxRecompense.MouseUp
        If isDragging Then
            TextBoxRecompense.BringToFront()
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "TextBoxRecompense", "left", TextBoxRecompense.Left)
            SaveSetting("SolriNix", "TextBoxRecompense", "top", TextBoxRecompense.Top)
            SaveSetting("SolriNix", "Label4", "left", Label4.Left)
            SaveSetting("SolriNix", "Label4", "top", Label4.Top)

        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "TextBoxRecompense", "width", TextBoxRecompense.Width)
        End If
    End Sub

    ' >>>>>>>>>> TextBoxPoid et lien <<<<<<<<<<<<<<
    Private Sub txtboxPoid_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' The weight box leads a group: a move from here carries txtLien and ButtonEditer with it,
        ' and a resize gives txtLien the same width.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = txtboxPoid.Width
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    Private Sub txtboxPoid_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If isResizing Then
            ' Redimensionner la largeur
            With txtboxPoid
                ' Same width formula as the other boxes, limited to widths above 10.
                Dim newWidth As Integer = startWidth + (e.X - startX)
                If newWidth > 10 Then
                    .Width = newWidth
                    ' txtLien takes the same width so the two boxes always match, and MouseUp
                    ' saves both widths.
                    txtLien.Width = newWidth
                End If
            End With
        ElseIf isDragging Then
            ' Written as e.X plus Left minus offsetX, the same shift as relativeX elsewhere,
            ' applied to all three controls so they move as one block.
            txtLien.Left = e.X + txtLien.Left - offsetX
            txtLien.Top = e.Y + txtLien.Top - offsetY
            txtboxPoid.Left = e.X + txtboxPoid.Left - offsetX
            txtboxPoid.Top = e.Y + txtboxPoid.Top - offsetY
            ButtonEditer.Left = e.X + ButtonEditer.Left - offsetX
            ButtonEditer.Top = e.Y + ButtonEditer.Top - offsetY
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                txtboxPoid.Cursor = Cursors.SizeWE
            Else
                txtboxPoid.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves all three places after a move, and both widths after a resize, since MouseMove changed
    ''' both.
    ''' </summary>
    Private Sub txtboxPoid_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If isDragging Then
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "txtLien", "left", txtLien.Left)
            SaveSetting("SolriNix", "txtLien", "top", txtLien.Top)
            SaveSetting("SolriNix", "txtboxPoid", "left", txtboxPoid.Left)
            SaveSetting("SolriNix", "txtboxPoid", "top", txtboxPoid.Top)
            SaveSetting("SolriNix", "ButtonEditer", "left", ButtonEditer.Left)
            SaveSetting("SolriNix", "ButtonEditer", "top", ButtonEditer.Top)
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "txtboxPoid", "width", txtboxPoid.Width)
            SaveSetting("SolriNix", "txtLien", "width", txtLien.Width)
        End If
    End Sub

    ''' <summary>
    ''' txtLien only ever starts moves, with no edge test, so the group can be dragged from it but
    ''' resized only from txtboxPoid.
    ''' </summary>
    Private Sub txtLien_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtLien.MouseDown
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            ' Commence le déplacement
            isDragging = True
            offsetX = e.X
            offsetY = e.Y
            Me.Cursor = Cursors.SizeAll
            initialPosition = txtLien.Location
        End If
    End Sub

    Private Sub txtLien_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtLien.MouseMove
        ' Runs only while isDragging is set; every MouseDown handler here sets it only after
        ' passing the AUTORISER_DRAG test.
        If isDragging Then
            ' Déplacement avec le curseur
            txtLien.Left = e.X + txtLien.Left - offsetX
            txtLien.Top = e.Y + txtLien.Top - offsetY
            txtboxPoid.Left = e.X + txtboxPoid.Left - offsetX
            txtboxPoid.Top = e.Y + txtboxPoid.Top - offsetY
            ButtonEditer.Left = e.X + ButtonEditer.Left - offsetX
            ButtonEditer.Top = e.Y + ButtonEditer.Top - offsetY
        End If
    End Sub

    ''' <summary>
    ''' Saves the three group places; no width is written, since a drag started from txtLien never
    ''' resizes.
    ''' </summary>
    Private Sub txtLien_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtLien.MouseUp
        If isDragging Then
            ' Arrête le déplacement

            isDragging = False
            Me.Cursor = Cursors.Default

            ' Enregistre les nouvelles coordonnées
            SaveSetting("SolriNix", "txtLien", "left", txtLien.Left)
            SaveSetting("SolriNix", "txtLien", "top", txtLien.Top)
            SaveSetting("SolriNix", "txtboxPoid", "left", txtboxPoid.Left)
            SaveSetting("SolriNix", "txtboxPoid", "top", txtboxPoid.Top)
            SaveSetting("SolriNix", "ButtonEditer", "left", ButtonEditer.Left)
            SaveSetting("SolriNix", "ButtonEditer", "top", ButtonEditer.Top)
        End If
    End Sub

    ' >>>>>>>>>>> CheckBox Possession <<<<<<<<<<<<<<<
    Private Sub CheckBoxPossession_MouseDown(sender As Object, e As MouseEventArgs)
        ' A left press on a checkbox always starts a move, never a resize, and keeps the Checked
        ' state and place so MouseUp can tell whether a toggle came with a drag.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            ' Commence le déplacement
            offsetX = e.X
            offsetY = e.Y
            Me.Cursor = Cursors.SizeAll
            ' Commence le déplacement
            isDragging = True
            ' Kept so it can be written back at MouseUp if the box ends up elsewhere.
            initialCheckedState = CheckBoxPossession.Checked
            ' This is the box's place on the form, compared with its place at MouseUp.
            initialPosition = CheckBoxPossession.Location
        End If
    End Sub

    Private Sub CheckBoxPossession_MouseMove(sender As Object, e As MouseEventArgs)

        ' Same shift scheme as the text boxes, with no label to carry along.
        If isDragging Then
            ' Déplacement avec le curseur
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY

            CheckBoxPossession.BringToFront()
            CheckBoxPossession.Left = relativeX + CheckBoxPossession.Left
            CheckBoxPossession.Top = relativeY + CheckBoxPossession.Top

        End If
    End Sub

    ''' <summary>
    ''' Saves the place, then compares it with the place at MouseDown: a moved box gets its old
    ''' Checked value back, an unmoved one keeps whatever the click did, so a plain click still
    ''' checks or unchecks it.
    ''' </summary>
    Private Sub CheckBoxPossession_MouseUp(sender As Object, e As MouseEventArgs)
        If isDragging Then
            ' Arrête le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Enregistre les nouvelles coordonnées
            SaveSetting("SolriNix", "CheckBoxPossession", "left", CheckBoxPossession.Left)
            SaveSetting("SolriNix", "CheckBoxPossession", "top", CheckBoxPossession.Top)

            ' Vérifie si la case à cocher a été déplacée
            Dim newPosition As Point = CheckBoxPossession.Location
            ' Point comparison looks at both X and Y, so a shift of a single pixel in either
            ' direction counts as a move.
            If initialPosition <> newPosition Then
                ' Annule la coche automatique
                CheckBoxPossession.Checked = initialCheckedState
            End If
        End If
    End Sub

    ' >>>>>>>>>>> CheckBoxAacheter <<<<<<<<<<<<<<<
    Private Sub CheckBoxAacheter_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxAacheter.MouseDown
        ' Same move and Checked-restore pattern as the possession checkbox, applied to
        ' CheckBoxAacheter.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            ' Commence le déplacement
            isDragging = True
            offsetX = e.X
            offsetY = e.Y
            Me.Cursor = Cursors.SizeAll
            initialCheckedState = CheckBoxAacheter.Checked
            initialPosition = CheckBoxAacheter.Location
        End If
    End Sub

    ''' <summary>
    ''' Shifts the box by the pointer's distance from the grab point; the box is brought to the
    ''' front first.
    ''' </summary>
    Private Sub CheckBoxAacheter_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxAacheter.MouseMove
        If isDragging Then
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY

            CheckBoxAacheter.BringToFront()
            CheckBoxAacheter.Left = relativeX + CheckBoxAacheter.Left
            CheckBoxAacheter.Top = relativeY + CheckBoxAacheter.Top

        End If
    End Sub

    ''' <summary>
    ''' Saves the new place, then restores the Checked value from MouseDown if the box has moved.
    ''' </summary>
    Private Sub CheckBoxAacheter_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxAacheter.MouseUp
        If isDragging Then
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Enregistre les nouvelles coordonnées
            SaveSetting("SolriNix", "CheckBoxAacheter", "left", CheckBoxAacheter.Left)
            SaveSetting("SolriNix", "CheckBoxAacheter", "top", CheckBoxAacheter.Top)

            ' Vérifie si la case à cocher a été déplacée
            Dim newPosition As Point = CheckBoxAacheter.Location
            If initialPosition <> newPosition Then
                ' Annule la coche automatique
                CheckBoxAacheter.Checked = initialCheckedState
            End If
        End If
    End Sub
    ' >>>>>>>>>>> CheckBoxPercee <<<<<<<<<<<<<<<
    Private Sub CheckBoxPercee_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Same move and Checked-restore pattern, applied to CheckBoxPercee.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            ' Commence le déplacement
            isDragging = True
            offsetX = e.X
            offsetY = e.Y
            Me.Cursor = Cursors.SizeAll
            initialCheckedState = CheckBoxPercee.Checked
            initialPosition = CheckBoxPercee.Location
        End If
    End Sub

    Private Sub CheckBoxPercee_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If isDragging Then
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            CheckBoxPercee.BringToFront()
            CheckBoxPercee.Left = relativeX + CheckBoxPercee.Left
            CheckBoxPercee.Top = relativeY + CheckBoxPercee.Top
        End If
    End Sub

    ''' <summary>
    ''' Saves the new place, then restores the Checked value from MouseDown if the box has moved.
    ''' </summary>
    Private Sub CheckBoxPercee_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If isDragging Then
            ' Arrêter le déplacement
            isDragging = False
            Me.Cursor = Cursors.Default

            ' Enregistre les nouvelles coordonnées
            SaveSetting("SolriNix", "CheckBoxPercee", "left", CheckBoxPercee.Left)
            SaveSetting("SolriNix", "CheckBoxPercee", "top", CheckBoxPercee.Top)

            ' Vérifie si la case à cocher a été déplacée
            Dim newPosition As Point = CheckBoxPercee.Location
            If initialPosition <> newPosition Then
                ' Annule la coche automatique
                CheckBoxPercee.Checked = initialCheckedState
            End If
        End If
    End Sub
    ' >>>>>>>>>>> TxBoxcommentaires <<<<<<<<<<<<<<<
    Private Sub TextBoxCommentaires_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCommentaires.MouseDown
        ' Three modes: right edge for width, then bottom edge for height, else a move with
        ' Label18. The right edge is tested first, so a press in the bottom-right corner resizes
        ' the width only.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = TextBoxCommentaires.Width
            ElseIf IsNearLebas(sender, e.Y) Then
                ' Démarrer le redimensionnement vertical
                isResizingV = True
                ' Start values for a vertical resize, measured from this press as for the width.
                startY = e.Y
                startHeight = TextBoxCommentaires.Height
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    Private Sub TextBoxCommentaires_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCommentaires.MouseMove
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        Dim ctrl As TextBox = TextBoxCommentaires  ' Votre contrôle de type TextBox
        If isResizing Then
            ' Redimensionner la largeur
            Dim newWidth As Integer = startWidth + (e.X - startX)
            ' Widths of 30 or less and heights of 0 or less are skipped, so the box keeps its last
            ' size.
            If newWidth > 30 Then
                ctrl.Width = newWidth
            End If
        ElseIf isResizingV Then
            ' Redimensionner la hauteur
            Dim newHeight As Integer = startHeight + (e.Y - startY)
            If newHeight > 0 Then
                ctrl.Height = newHeight
            End If
        ElseIf isDragging Then
            ' Déplacer le Label
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            Label18.BringToFront()
            TextBoxCommentaires.BringToFront()
            TextBoxCommentaires.Left = relativeX + TextBoxCommentaires.Left
            TextBoxCommentaires.Top = relativeY + TextBoxCommentaires.Top
            Label18.Left = relativeX + Label18.Left
            Label18.Top = relativeY + Label18.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                TextBoxCommentaires.Cursor = Cursors.SizeWE
            ElseIf IsNearLebas(sender, e.Y) Then
                TextBoxCommentaires.Cursor = Cursors.SizeNS
            Else
                TextBoxCommentaires.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each flag is cleared and saved separately, so whichever gesture ran writes only its own
    ''' values: place, width or height.
    ''' </summary>
    Private Sub TextBoxCommentaires_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBoxCommentaires.MouseUp
        If isDragging Then
            ' Arrêter le déplacement
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "TextBoxCommentaires", "left", TextBoxCommentaires.Left)
            SaveSetting("SolriNix", "TextBoxCommentaires", "top", TextBoxCommentaires.Top)
            SaveSetting("SolriNix", "Label18", "left", Label18.Left)
            SaveSetting("SolriNix", "Label18", "top", Label18.Top)
            isDragging = False
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "TextBoxCommentaires", "width", TextBoxCommentaires.Width)
        End If
        If isResizingV Then
            ' Arrêter le redimensionnement vertical
            isResizingV = False

            ' Sauvegarder la nouvelle hauteur du Label
            SaveSetting("SolriNix", "TextBoxCommentaires", "height", TextBoxCommentaires.Height)
        End If
    End Sub

    ' >>>>>>>>>>> TextBoxNotes <<<<<<<<<<<<<<<
    Private Sub NotesTextBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotesTextBox.MouseDown
        ' Same three modes as the comments box, with NotesLabel carried along during a move.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = NotesTextBox.Width
            ElseIf IsNearLebas(sender, e.Y) Then
                ' Démarrer le redimensionnement vertical
                isResizingV = True
                startY = e.Y
                startHeight = NotesTextBox.Height
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    Private Sub NotesTextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotesTextBox.MouseMove
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        Dim ctrl As TextBox = NotesTextBox  ' Votre contrôle de type TextBox
        If isResizing Then
            ' Redimensionner la largeur
            Dim newWidth As Integer = startWidth + (e.X - startX)
            ' Width above 30 and height above 0 are required, as for the comments box.
            If newWidth > 30 Then
                ctrl.Width = newWidth
            End If
        ElseIf isResizingV Then
            ' Redimensionner la hauteur
            Dim newHeight As Integer = startHeight + (e.Y - startY)
            If newHeight > 0 Then
                ctrl.Height = newHeight
            End If
        ElseIf isDragging Then
            ' Déplacer le Label
            Dim relativeX As Integer = e.X - offsetX
            Dim relativeY As Integer = e.Y - offsetY
            NotesLabel.BringToFront()
            NotesTextBox.BringToFront()
            NotesTextBox.Left = relativeX + NotesTextBox.Left
            NotesTextBox.Top = relativeY + NotesTextBox.Top
            NotesLabel.Left = relativeX + NotesLabel.Left
            NotesLabel.Top = relativeY + NotesLabel.Top
        Else
            ' Vérifier si la souris est proche du bord droit
            If IsNearRightEdge(sender, e.X) Then
                NotesTextBox.Cursor = Cursors.SizeWE
            ElseIf IsNearLebas(sender, e.Y) Then
                NotesTextBox.Cursor = Cursors.SizeNS
            Else
                NotesTextBox.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the place of the box and NotesLabel after a move, the width after a resize and the
    ''' height after a vertical resize.
    ''' </summary>
    Private Sub NotesTextBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotesTextBox.MouseUp
        If isDragging Then
            ' Arrêter le déplacement
            Me.Cursor = Cursors.Default

            ' Sauvegarder la nouvelle position du Label
            SaveSetting("SolriNix", "NotesTextBox", "left", NotesTextBox.Left)
            SaveSetting("SolriNix", "NotesTextBox", "top", NotesTextBox.Top)
            SaveSetting("SolriNix", "NotesLabel", "left", NotesLabel.Left)
            SaveSetting("SolriNix", "NotesLabel", "top", NotesLabel.Top)
            isDragging = False
        End If

        If isResizing Then
            ' Arrêter le redimensionnement
            isResizing = False

            ' Sauvegarder la nouvelle largeur du Label
            SaveSetting("SolriNix", "NotesTextBox", "width", NotesTextBox.Width)
        End If
        If isResizingV Then
            ' Arrêter le redimensionnement vertical
            isResizingV = False

            ' Sauvegarder la nouvelle hauteur du Label
            SaveSetting("SolriNix", "NotesTextBox", "height", NotesTextBox.Height)
        End If
    End Sub

    ' >>>>>>>>>>> TextBoxDateAcq <<<<<<<<<<<<<<<
    Private Sub TxtBoxDateAcq_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Starts a width resize near the right edge or a move elsewhere for the acquisition date
        ' box, following the same rule as the other text boxes.
        If Not AUTORISER_DRAG Then
            Exit Sub
        End If
        If e.Button = MouseButtons.Left Then
            If IsNearRightEdge(sender, e.X) Then
                ' Démarrer le redimensionnement 
                isResizing = True
                startX = e.X
                startWidth = TxtBoxDateAcq.Width
            Else
                ' Démarrer le déplacement
                isDragging = True
                offsetX = e.X
                offsetY = e.Y
                Me.Cursor = Cursors.SizeAll
            End If
        End If
    End Sub

    ' -------------------------------------
    ' Import depuis Internet, liens, fermeture
    ' -------------------------------------

    ' ChoixSite on the tab of the command: the sites, the EAN code or the title.
    Private Sub OuvrirChoixSite(ByVal onglet As TabPage)
        ' The tab is chosen before ShowDialog so the dialog opens on it; ShowDialog is modal, so
        ' this returns only once the dialog is closed.
        ChoixSite.TabControl1.SelectedTab = onglet
        MontrerOngletChoisi(ChoixSite.TabControl1)
        ChoixSite.ShowDialog()
    End Sub

    ''' <summary>
    ''' The menu item and the toolbar button share this handler.
    ''' </summary>
    Private Sub ImportDepuisInternet_Click(sender As Object, e As EventArgs) Handles ImportDepuisInternetToolStripMenuItem.Click, ToolStripButton_ImportInternet.Click
        OuvrirChoixSite(ChoixSite.TabPage2)
    End Sub

    Private Sub ImportScan_Click(sender As Object, e As EventArgs) Handles ToolStripButton_ImportScan.Click, ChercherFromISBNMenu.Click
        OuvrirChoixSite(ChoixSite.TabPage3)
    End Sub

    Private Sub ChercherViaLeTitre_Click(sender As Object, e As EventArgs) Handles ChercherViaLeTitre.Click
        ' The current title is copied into the dialog first, so the title search starts from it.
        ChoixSite.TextBoxTitre.Text = TextBoxParticularite.Text
        OuvrirChoixSite(ChoixSite.TabPage1)
    End Sub

    ' The shops' searches for the current title; their addresses come from the settings.
    Private Sub AmazoncomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmazoncomToolStripMenuItem.Click
        ' The base address comes from the MlongP settings, with the shown default when the key is
        ' missing; the trimmed title is percent-encoded and appended, so Le Petit Prince becomes
        ' Le%20Petit%20Prince. An empty title leaves only the base address.
        LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_AMAZON", "https://www.amazon.com/s?k=") & Uri.EscapeDataString(Trim(TextBoxParticularite.Text)))
    End Sub

    Private Sub CHAPITRECOMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CHAPITRECOMToolStripMenuItem.Click
        ' Same scheme: configured or default base address plus the trimmed, encoded title.
        LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_CHAPITRE", "https://www.chapitre.com/search?q=") & Uri.EscapeDataString(Trim(TextBoxParticularite.Text)))
    End Sub

    Private Sub FRANCELOISIRSCOMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FRANCELOISIRSCOMToolStripMenuItem.Click
        ' Same scheme as the other shop searches, with its own settings key.
        LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_FRANCELOISIRS", "https://www.franceloisirs.com/recherche?q=") & Uri.EscapeDataString(Trim(TextBoxParticularite.Text)))
    End Sub

    Private Sub PictureSite_Click(sender As Object, e As EventArgs) Handles PictureSite.Click
        ' Opens the configured site address with no title appended, falling back to the default
        ' when no setting exists.
        LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_SITE", "http://127.0.0.1:8089/"))
    End Sub

    Private Sub SommaireToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SommaireToolStripMenuItem.Click
        ' Help pages use their own settings key, with the same fallback rule.
        LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_AIDE", "http://127.0.0.1:8089/aide/"))
    End Sub

    Private Sub SauvegardesAutomatiquesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SauvegardesAutomatiquesToolStripMenuItem.Click
        ' Opens the backup dialog modally on its first tab, whatever tab was left selected before.
        Sauvegarde.TabControl1.SelectTab(0)
        Sauvegarde.ShowDialog()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        ' Close raises FormClosing, so quitting from the menu runs the same saves as closing the
        ' window.
        Me.Close()
    End Sub

    Private Sub Accueil_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The current record is saved first, so the automatic backup at the end runs after it.
        SaveEnregistrement()
        ' The column widths, read again by initchamp at the next start.
        For Each colonne As DataGridViewColumn In MonnaieDataGridView.Columns
            ' The key is LAR- plus the column name: a column named Prix 80 px wide is stored as
            ' LAR-Prix with value 80 in the ListItem section.
            SaveSetting("SolriNix", "ListItem", "LAR-" & colonne.Name, colonne.Width)
        Next
        ' Last step, after the record and the column widths have been written.
        Sauvegarde.SauvegardeAutomatique()
    End Sub

End Class
