' Recolours the Accueil form from a numbered theme, with optional per-colour overrides.
' Change_Theme picks a base palette from NumTheme. For each of nine colour slots, it either keeps
' the palette default or converts the caller's string to a colour. The resolved colours are then
' pushed onto the form background, the top-level labels, check boxes and input fields, the
' MonnaieDataGridView row styles and grid lines, LabelJoursPret and StatusStrip1. The method
' refers to those designer controls directly, so it can run only once they exist. A later call
' overwrites every property it sets.
Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NumTheme picks the palette, and the nine optional strings override single slots of it, in
    ''' this order: form background, caption text, field background, field text, row background, row
    ''' text, alternate row background, alternate row text, grid lines. Every parameter is ByRef,
    ''' but none is ever assigned here, so the caller's variables come back unchanged. Couleur_Pret
    ''' and Couleur_Barre have no override parameter and always take the theme's fixed value.
    ''' </summary>
    Sub Change_Theme(ByRef NumTheme As Integer, Optional ByRef CFond As String = "", Optional ByRef CTitre As String = "", Optional ByRef CFondChamp As String = "", Optional ByRef CTexteChamp As String = "", Optional ByRef CFondCellule1 As String = "", Optional ByRef CTexteCellule1 As String = "", Optional ByRef CFondCellule2 As String = "", Optional ByRef CTexteCellule2 As String = "", Optional ByRef CGrille As String = "")

        ' The locals hold the resolved palette between the Select and the assignments below. Every
        ' branch, Case Else included, assigns all ten of them plus Me.BackColor, so none reaches
        ' the controls still holding Color.Empty.
        Dim Couleur_TextL As Color
        Dim Couleur_FondT As Color
        Dim Couleur_TexteT As Color
        Dim Couleur_FondL1 As Color
        Dim Couleur_TexteL1 As Color
        Dim Couleur_FondL2 As Color
        Dim Couleur_TexteL2 As Color
        Dim Couleur_Grille As Color
        ' Couleur_Pret only recolours LabelJoursPret, and Couleur_Barre only recolours
        ' StatusStrip1. Both are set at the end of each branch, not through an override test.
        Dim Couleur_Pret As Color
        Dim Couleur_Barre As Color

        '0:NOIR & JAUNE'
        Select Case NumTheme
            ' Each Case repeats the same nine override tests in the same order and differs only in
            ' its default colours. A change to the override rule therefore has to be made in all
            ' ten branches.
            Case 0
                ' VB's Or is not short-circuiting, so CHECK_COULEUR(1) is called even when CFond
                ' is empty. The default wins if the string is empty or the check returns False.
                ' Only a non-empty string that passes its check reaches the CInt conversion.
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.DimGray
                Else
                    ' CInt turns the text into an Integer, and the one-argument FromArgb reads it
                    ' as a packed 32-bit ARGB value with alpha in the top byte. For example,
                    ' "-16777216" is &HFF000000, which gives opaque black. A positive value below
                    ' 16777216 has alpha 0 and gives a fully transparent colour. Text that CInt
                    ' cannot convert raises InvalidCastException, and nothing here catches it.
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.White
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.SaddleBrown
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.Maroon
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.Silver
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.DarkGray
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                ' Set after the nine tests, so theme 0 always uses these two regardless of the
                ' override strings.
                Couleur_Pret = Color.LightPink
                Couleur_Barre = Color.LightGray
            ' Theme 1 uses the same override pattern with its own defaults. The index passed to
            ' CHECK_COULEUR stays tied to the slot, 1 for the background up to 9 for the grid, in
            ' every branch.
            Case 1
                '1:BLANC & KAKI'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.Khaki
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Blue
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Black
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    ' The three-argument FromArgb takes red, green and blue from 0 to 255 and sets
                    ' alpha to 255. This default is therefore always opaque, unlike an override
                    ' integer, whose alpha comes from the value itself.
                    Couleur_FondL1 = Color.FromArgb(252, 253, 244)
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.FromArgb(47, 23, 6)
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.LightGray
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.Tan
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.BlueViolet
                Couleur_Barre = Color.Khaki
            ' Theme 2 is the only branch whose default form background comes from an RGB triple
            ' rather than a named colour.
            Case 2
                '2:GRIS & VERT CLAIR'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    ' RGB 211, 231, 120 with alpha 255. An override through CFond replaces it only
                    ' when CHECK_COULEUR(1) returns True.
                    Me.BackColor = Color.FromArgb(211, 231, 120)
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Black
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Black
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.FromArgb(18, 63, 21)
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.LightGray
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.Silver
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.DarkViolet
                Couleur_Barre = Color.White
            ' Theme 3 defaults use named colours only. All four text slots default to Color.Black.
            Case 3
                '3:BLANC'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.White
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Black
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.WhiteSmoke
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Black
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.OldLace
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.Black
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.WhiteSmoke
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.LightGray
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.BlueViolet
                Couleur_Barre = Color.White
            ' Theme 4 mixes named colours with two RGB defaults, for the field background and the
            ' row background.
            Case 4
                '4: GRIS & BEIGE'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.White
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Blue
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.FromArgb(233, 234, 221)
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.DarkRed
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.FromArgb(226, 221, 209)
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.Black
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.White
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Maroon
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.DarkGray
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.BlueViolet
                Couleur_Barre = Color.LightGoldenrodYellow
            ' Theme 5 gives most of its defaults as RGB triples, even where a gray could be
            ' written as a named colour, so the form background is 54, 54, 54.
            Case 5
                '5:VRAI NOIR & JAUNE C3PO'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    ' Equal red, green and blue give a neutral gray. At 54 on the 0 to 255 scale,
                    ' it is much darker than Color.DimGray, the theme 0 default.
                    Me.BackColor = Color.FromArgb(54, 54, 54)
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.White
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.FromArgb(128, 0, 0)
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.FromArgb(221, 221, 221)
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.Black
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.White
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.FromArgb(0, 0, 128)
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    ' 192, 192, 192 is the same value as Color.Silver, so theme 5 grid lines match
                    ' the Silver defaults used elsewhere.
                    Couleur_Grille = Color.FromArgb(192, 192, 192)
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.LemonChiffon
                Couleur_Barre = Color.LightGray
            ' Theme 6 defaults to a pale form background with dark red tones for captions, field
            ' text and row text.
            Case 6
                '6:CREME & ROUGE FONCE'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.FloralWhite
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Maroon
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.FromArgb(64, 0, 0)
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.Maroon
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.Silver
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.DarkGray
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.BlueViolet
                Couleur_Barre = Color.LightGoldenrodYellow
            ' Theme 7 and theme 8 share most defaults, including the Tan background and the
            ' Gainsboro grid. They differ in the alternate row background, Couleur_Pret and
            ' nothing else among the overridable slots.
            Case 7
                '7:BEIGE'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.Tan
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Black
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Maroon
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.FromArgb(64, 0, 0)
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.FromArgb(220, 223, 196)
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.Gainsboro
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.DarkGreen
                Couleur_Barre = Color.LightGray
            ' Theme 8 differs from theme 7 in its Silver alternate rows and in MediumBlue for
            ' LabelJoursPret.
            Case 8
                '8:MARRON'
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.Tan
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.Black
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Maroon
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.FromArgb(64, 0, 0)
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    Couleur_FondL2 = Color.Silver
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.Gainsboro
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.MediumBlue
                Couleur_Barre = Color.LightGray

            ' Case Else catches 9 and every other value, negative numbers included, so any
            ' NumTheme outside 0 to 8 falls back to this palette instead of leaving the colours
            ' unset.
            Case Else
                '9:WORD-CLASSIQUE GRIS & VERT';
                If CFond = "" Or CHECK_COULEUR(1) = False Then
                    Me.BackColor = Color.WhiteSmoke
                Else
                    Me.BackColor = Color.FromArgb(CInt(CFond))
                End If
                If CTitre = "" Or CHECK_COULEUR(2) = False Then
                    Couleur_TextL = Color.FromArgb(64, 64, 0)
                Else
                    Couleur_TextL = Color.FromArgb(CInt(CTitre))
                End If
                If CFondChamp = "" Or CHECK_COULEUR(3) = False Then
                    Couleur_FondT = Color.White
                Else
                    Couleur_FondT = Color.FromArgb(CInt(CFondChamp))
                End If
                If CTexteChamp = "" Or CHECK_COULEUR(4) = False Then
                    Couleur_TexteT = Color.Black
                Else
                    Couleur_TexteT = Color.FromArgb(CInt(CTexteChamp))
                End If
                If CFondCellule1 = "" Or CHECK_COULEUR(5) = False Then
                    Couleur_FondL1 = Color.White
                Else
                    Couleur_FondL1 = Color.FromArgb(CInt(CFondCellule1))
                End If
                If CTexteCellule1 = "" Or CHECK_COULEUR(6) = False Then
                    Couleur_TexteL1 = Color.FromArgb(64, 0, 0)
                Else
                    Couleur_TexteL1 = Color.FromArgb(CInt(CTexteCellule1))
                End If
                If CFondCellule2 = "" Or CHECK_COULEUR(7) = False Then
                    ' RGB 226, 239, 169 is the default alternate row background for this fallback
                    ' theme. Its normal rows default to White, so the two row styles stay
                    ' distinguishable.
                    Couleur_FondL2 = Color.FromArgb(226, 239, 169)
                Else
                    Couleur_FondL2 = Color.FromArgb(CInt(CFondCellule2))
                End If
                If CTexteCellule2 = "" Or CHECK_COULEUR(8) = False Then
                    Couleur_TexteL2 = Color.Black
                Else
                    Couleur_TexteL2 = Color.FromArgb(CInt(CTexteCellule2))
                End If
                If CGrille = "" Or CHECK_COULEUR(9) = False Then
                    Couleur_Grille = Color.DarkGray
                Else
                    Couleur_Grille = Color.FromArgb(CInt(CGrille))
                End If
                Couleur_Pret = Color.MediumBlue
                Couleur_Barre = Color.White
        End Select

        '**********************************
        '1-FORMULAIRE ACCUEIL********************************************
        '**********************************
        'COULEURS LIBELLES EN-TETES
        '1-FOND'
        '2-LIBELLES'
        For Each C As Control In Me.Controls
            ' Me.Controls lists only the form's direct children, so labels, check boxes and fields
            ' placed inside a panel or group box keep their old colours. Controls of any other
            ' type are not touched by this loop.
            If TypeOf C Is Label Or TypeOf C Is CheckBox Then
                C.ForeColor = Couleur_TextL
            End If
            '3-TEXTES DES ZONES SAISIE OU LISTE'
            If TypeOf C Is ComboBox Or TypeOf C Is TextBox Then
                ' Combo boxes and text boxes get both their text and background colours. Labels
                ' and check boxes get only their text colour, so they show the form background set
                ' in the Select.
                C.ForeColor = Couleur_TexteT
                C.BackColor = Couleur_FondT
            End If
        Next
        '**********************************
        'COULEURS DES LIBELLES ET BOUTONS
        LabelAfficherTout.ForeColor = Color.DarkOliveGreen
        ' These two fixed colours are applied after the loop, so even if the loop recoloured
        ' LabelAfficherTout, these values are the ones that remain for every theme.
        LabelAfficherTout.BackColor = SystemColors.Menu

        '**********************************
        'COULEUR GRILLE FICHIER
        '4-FOND LIGNE 1'
        '5-TEXTE LIGNE 1'
        '6-FOND LIGNE 2'
        '7-TEXTE LIGNE 2'
        '8-GRILLE'
        MonnaieDataGridView.RowsDefaultCellStyle.BackColor = Couleur_FondL1
        ' RowsDefaultCellStyle applies to every row and supplies the colours of the first, third,
        ' fifth and later odd-numbered rows.
        MonnaieDataGridView.RowsDefaultCellStyle.ForeColor = Couleur_TexteL1
        ' AlternatingRowsDefaultCellStyle takes precedence on every second row, starting with the
        ' second. With theme 3 defaults, row 1 shows OldLace, row 2 WhiteSmoke, row 3 OldLace
        ' again, and so on.
        MonnaieDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Couleur_FondL2
        ' The alternate row text colour is set separately from the background, so an override of
        ' only CFondCellule2 keeps the theme's default text on those rows.
        MonnaieDataGridView.AlternatingRowsDefaultCellStyle.ForeColor = Couleur_TexteL2
        ' GridColor recolours only the cell border lines, not the cell backgrounds set above.
        MonnaieDataGridView.GridColor = Couleur_Grille


        '**********************************
        'COULEUR DEMANDE EMPRUNT
        LabelJoursPret.ForeColor = Couleur_Pret

        '10-STATUS STRIP'
        StatusStrip1.BackColor = Couleur_Barre

        '********************************************

    End Sub

End Class
