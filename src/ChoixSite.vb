' Looks up a typed or scanned EAN through a product search web service and fills the
' ImportationISBN form with the best matching item. ButtonValider_Click keeps only the digits and
' calls lancement_par_PAPIV5_VB. That method may first start DateTime_internet_et_Reset_compteur
' on a background thread to read a server time. It then builds a JSON search body, signs it with
' AWS Signature Version 4 through generateHex, getSignatureV4, hash_hmac and hash_hmacB, and posts
' it. The fields DATE_TIME_INTERNET, ECART_SECONDES and the BLOCAGE_METHODE_* flags persist
' between lookups and decide whether the signing time is the PC clock or the PC clock shifted by a
' measured gap.
Imports System.Text
Imports System.Net
Imports Newtonsoft.Json
Imports System.Security
Imports l = System.IO
Imports System.Security.Cryptography
Partial Public Class ChoixSite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Import form that receives the chosen item's fields. It is assigned in ChoixSite_Load, so a
    ''' lookup that reaches the result handling needs the form to have loaded first.
    ''' </summary>
    Public FrmIMPORT As ImportationISBN
    ''' <summary>
    ''' Count of successful imports. It is read from and written back to the NBL setting after each
    ''' import, and DateTime_internet_et_Reset_compteur sets that setting back to 0 on a new day.
    ''' </summary>
    Public NB_LANC_TODAY As Integer
    ''' <summary>
    ''' Placed in the Authorization header just before the scope date. A value shorter than 2
    ''' characters stops every lookup at the first line of lancement_par_PAPIV5_VB.
    ''' </summary>
    Public FENETRE_LOAD As String
    ''' <summary>
    ''' Appended to the detail string of the not-found and success reports sent through
    ''' EnvoyerPHP_EAN.
    ''' </summary>
    Public FLAG_EVAL As String
    ''' <summary>
    ''' Server time in UTC, written by the background thread. It is only compared with
    ''' DATE_PC_INTERNET once DATE_INTERNET_LUE is True.
    ''' </summary>
    Public DATE_TIME_INTERNET As Date
    ' The PC's clock (UTC) when DATE_TIME_INTERNET was read.
    Public DATE_PC_INTERNET As Date
    ''' <summary>
    ''' Set True by the background thread after a successful time read. It is cleared on a failed
    ''' read, on a failed gap calculation and after a 401, which makes the next lookup read the time
    ''' again.
    ''' </summary>
    Public DATE_INTERNET_LUE As Boolean
    ''' <summary>
    ''' Set after a request signed with the shifted time succeeds, so later lookups reuse
    ''' ECART_SECONDES without checking the 210 second threshold. Cleared by a success with the PC
    ''' clock or by a 401.
    ''' </summary>
    Public BLOCAGE_METHODE_INTERNET As Boolean
    ''' <summary>
    ''' Set after a request signed with the PC clock succeeds. While it is True the whole time
    ''' correction block is skipped.
    ''' </summary>
    Public BLOCAGE_METHODE_SYSTEME As Boolean
    ''' <summary>
    ''' PC time minus server time, in seconds. It is kept between calls because the
    ''' BLOCAGE_METHODE_INTERNET path reuses it without recomputing it.
    ''' </summary>
    Public ECART_SECONDES As Long
    ''' <summary>
    ''' False until the first 401. It lets the first clock failure show a hint about the PC date and
    ''' time, and later ones show "Fiche introuvable".
    ''' </summary>
    Public PREMIERE_ERREUR As Boolean

    Friend WithEvents lbResultScan As Label
    Friend WithEvents PictureBoxOk As PictureBox
    Friend WithEvents TextBoxEan As TextBox
    Friend WithEvents Image As DataGridViewImageColumn
    Public WithEvents ButtonValider As Button


    ''' <summary>
    ''' Signs and posts one search, then maps the response onto FrmIMPORT. Every path that reaches
    ''' the result handling, and the 401 path, re-enables TextBoxEan and ButtonValider and clears
    ''' the typed code, so the next scan can start.
    ''' </summary>
    Private Sub lancement_par_PAPIV5_VB(ean As String)
        'OFFICIEL PAAPIv5  VB.net
        If FENETRE_LOAD.Length < 2 Then lbResultScan.Text = "Temporairement indisponible" : Exit Sub
        ' The time read is only started when no server time is held yet, so after a success it
        ' runs once until a 401 or a failed gap calculation clears DATE_INTERNET_LUE.
        If DATE_INTERNET_LUE = False Then
            Try
                Dim MThread As Threading.Thread = New Threading.Thread(AddressOf DateTime_internet_et_Reset_compteur)
                MThread.Start()
            Catch ex As Exception
            End Try
            ' This gives the thread started above time to finish before the date fields are read.
            ' The clock correction below only uses DATE_TIME_INTERNET once DATE_INTERNET_LUE is True;
            ' until then the system clock is used.
            Threading.Thread.Sleep(1300)
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim REQUETE_LIVE As String = ""
        Dim PRIX_LIVE As String = ""
        Dim NB_LIGNES_EAN As String = ""
        Dim REQUETE_EAN As String = ""
        Dim retourRequete As String = ""
        Dim TITRE_LIVRE As String = ""
        Dim REALISATEUR_LIVRE As String = ""
        Dim ACTEURS_LIVRE As String = ""
        Dim EDITEUR_LIVRE As String = ""
        Dim IMAGE_GD As String = ""
        Dim IMAGE_PETITE As String = ""
        Dim LIEN_PRODUIT As String = ""
        Dim ANNEE_PUBLI_LIVRE As String = ""
        Dim NUMERO_PAGE As String = ""
        Dim PRIX_NEUF As String = ""
        Dim EAN_PRODUIT As String
        Dim CONTENU_COMMANDE_JSON2 As String = ""
        Dim REF_CLIENT As String

        ' REF_CLIENT fills the service slot of the credential scope
        ' (date/region/REF_CLIENT/aws4_request). It must be used in that same role in
        ' stringToSign, getSignatureV4 and the Authorization header, or the signatures will not
        ' match.
        REF_CLIENT = Accueil.PrintSc("Cii]qaqn[p^nrff`h`wNF")
        Dim payload2 As String

        ' ean is inserted into the JSON without escaping. When it comes from ButtonValider_Click
        ' it holds only digits, so it cannot break the quoting.
        payload2 = "{""Keywords"": """ + ean + Accueil.PrintSc(""", ""E\mhqp`Xj"":U""unmtf\Hh`cFa]i.unmtf\Hh`cp"",""oiipocKb[_Bjdl.oiipocKb[_l.wl`Xjnhn"",""zobnm^JmaXzh_k.zobnm^JmaXj.MZhcpEXhd"",""xpljj_Gkbbve`h.Sc_f`n^O_iXjLZji"",""zhjnhicoE\pbaup.pfogp"",""ArfkifapOXmc^sq.PgXlK]rfa^"",""Cf]ebf.Glbi_ol.JgZhj"",""F`Xa^o.No\d[ku.KbW`of"",""Ek^Z\m.IngjTis.E]pdX"",""zgZccp.IXlb]lqf.JgZhj"",""F`Xa^o.T^e`[gpq.JX[cni"",""GjT^_l.R_o\Xhmo.J^e^_"",""Bpcjve`h.xwI\e_Bjdl"",""vk_fElcb.tigpckgzh_k"",""GqXdCgbm.zben^jrOTkcgc"",""GqXdCgbm.z_XmledfVXnbklp"",""vk_fElcb.vrmapkTcC]o"",""GqXdCgbm.CXXnnncp"",""vk_fElcb.D[gqd^VkokaGkYf"",""CmakFa]i.InmahZnBjdl"",""vk_fElcb.K_\dlfVXfBjdl"",""vk_fElcb.Kcmhc"",""Fg\gBjdl.Gi[]aGkve`h"",""KdcXim.Eeqq\eal.wt^\c[[ejfgp.GZtMoW\lJq_kg`nr"",""KdcXim.Eeqq\eal.wt^\c[[ejfgp.G^oq^Z\"",""I_bcof.CclpgkZj.uo]giTYceerv.z`hHnbbeHoZjrfgp"",""I_bcof.CclpgkZj.uo]giTYceerv.Gpj^"",""KdcXim.Eeqq\eal.ymkW`nbkl"",""LY]_ko.Jffkcgcq.zbe^bpgla.Jo[ymkW`nbkl"",""LY]_ko.Jffkcgcq.AXccoapvve`h.Eqx`XthjDr_]cehca"",""B]`^nq.I\jnbjep.q\fbrcolzh_k.Gpsi_^OffcgcgcCi\^c[hc"",""LY]_ko.Jffkcgcq.AXccoapvve`h.EqMe`g^AjfZ`\ea"",""McY\ll.Hgpg`h`o.Bb_`p^nwFa]i.Ldgmc`h`yf^e^_l"",""KdcXim.Eeqq\eal.EqyhpvhtUfae_k"",""KdcXim.Eeqq\eal.HmvTcnrLmfakm.Ikgkgj"",""I_bcof.CclpgkZj.G^naeTenBjdl"",""B]`^nq.I\jnbjep.Cic\a"",""McY\ll.Hgpg`h`o.Nob^lZiCi\^c[ejfgp.ClLpf`\yq_jrf`p^"",""KdcXim.Eeqq\eal.LplZi[fAjfZ`\bhgql.zmIngjXG[gppv"",""B]`^nq.I\jnbjep.Ciifkrfbem"",""Hbdbej.Fborfa^m.L]tfa^vZogp"",""B]`^nq.PhdgZngbf.yc`dcpgGlb_c"",""LY]_ko.Qr`d[kecp.yfq^orMe`]^"",""KdcXim.LqkjTic^o.McY\lvkskg"",""G[kalqnJCG"",""NckgXfHbdbej.Fborfa^m.tr_f_X\bhgql.D[qKpaXiKn]lq\ks"",""KalqTcI_bcof.CclpgkZj.uo]giTYceerv.z\ml]eb"",""E\hm]jLY]_ko.Jffkcgcq.xiXce]`f_`nr.IgkBi^^nOrTenbpw"",""OXenZhMcY\ll.Hgpg`h`o.ysT`fZ^gi\ks.Munb"",""E\hm]jLY]_ko.Jffkcgcq.yTj_Ing`X"",""I_gp_iB]`^nq.I\jnbjep.pfh]erfbe"",""L^jr^_F`_app.y`mmeldf.tig`gq\fh.Lq`zbe^bpgla"",""I_gp_iB]`^nq.I\jnbjep.q\fbrcolzh_k.Gpnd[sklChc`bhjbW"",""I_gp_iB]`^nq.I\jnbjep.q\fbrcolzh_k.Gpsi_^OffcgcgcCi\^c[hc"",""OXenZhMcY\ll.Hgpg`h`o.Bb_`p^nwFa]i.BoNo\d_xhgd\Yf^"",""NckgXfHbdbej.Fborfa^m.wajfi\lrElcb.Jbblnfa^wa]pdXj"",""L^jr^_F`_app.y`mmeldf.D_k_f^akCgbm"",""PXXl\dPbY`h^ickgj"" W, ""I]pqa\lM]e"": ""pb]n\nc^g`-21"", ""JZnrkXiNrlc"": ""xfji\e_qXj"", ""GZnibggfZ_c"": ""tjn.[f]xla.]l""}")
        ' payload2 is hashed below and these same bytes are sent as the body. Any change to the
        ' body after hashing invalidates the signature.
        Dim payloadData As Byte() = Encoding.UTF8.GetBytes(payload2)
        ' endpoint is a signed header, so it must equal the host in strUri and the Host set on
        ' the request.
        Dim endpoint As String = Accueil.PrintSc("j\\laps\Z_l.]k^mfh._n")
        ' Path of the canonical request. It must equal the path part of strUri, or the signature
        ' computed here will not match the one checked for the request that is actually sent.
        Dim uri As String = Accueil.PrintSc("/cX[ie5/qbTi]aerb`j")
        Dim strUri As String = Accueil.PrintSc("[knio://ubUj_krg`Xj.[f]xla.]l/i]_m\5/j_Znae\k_fo")
        Dim region As String = Accueil.PrintSc("Xl-q^or-1")
        ' scopeTerminator is the scope terminator that AWS Signature Version 4 requires as the last
        ' part of the scope.
        Dim scopeTerminator As String = "aws4_request"
        Dim algorithm As String = "AWS4-HMAC-SHA256"
        Dim methode As String = "systeme"
        Dim ddate As String
        Dim Isodate As String

        Try
            ' Both timestamps default to the PC clock in UTC. They are replaced below only when
            ' the internet method applies, and ddate must always be the date part of Isodate.
            ddate = DateTime.UtcNow.ToString("yyyyMMdd")
            Isodate = DateTime.UtcNow.ToString("yyyyMMdd'T'HHmmss'Z'")
            Dim cedate As Date

            If BLOCAGE_METHODE_SYSTEME = False Then
                If BLOCAGE_METHODE_INTERNET = False And DATE_INTERNET_LUE = True Then
                    Try
                        ' Example: if the PC reads 300 s ahead of the server, DateDiff gives 300,
                        ' and the lines below subtract 300 s from DateTime.UtcNow to sign with
                        ' server time.
                        ECART_SECONDES = DateDiff(DateInterval.Second, DATE_TIME_INTERNET, DATE_PC_INTERNET)
                    Catch ex As Exception
                        ECART_SECONDES = 0
                        DATE_INTERNET_LUE = False
                    End Try
                    ' A gap of 210 s or less keeps the PC clock and methode stays "systeme". A
                    ' larger gap shifts the time and switches methode to "internet".
                    If Math.Abs(ECART_SECONDES) > 210 Then
                        cedate = DateAdd(DateInterval.Second, -ECART_SECONDES, DateTime.UtcNow)
                        ddate = cedate.ToString("yyyyMMdd")
                        Isodate = cedate.ToString("yyyyMMdd'T'HHmmss'Z'")
                        methode = "internet"
                    End If
                End If
                If BLOCAGE_METHODE_INTERNET = True Then
                    cedate = DateAdd(DateInterval.Second, -ECART_SECONDES, DateTime.UtcNow)
                    ddate = cedate.ToString("yyyyMMdd")
                    Isodate = cedate.ToString("yyyyMMdd'T'HHmmss'Z'")
                    methode = "internet"
                End If
            End If
            ' The URL is created here, but the request is only configured further down, after the
            ' signature is known.
            Dim req As HttpWebRequest = WebRequest.Create(strUri)
            ' The full "name:value" text is used both as a canonical header line and in
            ' Headers.Add, so the signed header and the sent header stay identical.
            Dim amz_target As String = Accueil.PrintSc("k-Xgs-p_oZ\n:\kk.^`Xthj.n^Tgc5.o1.LplWl]mwbsXinbogkZrJBr1.QbTi]aErb`j")
            Dim canonicalRequest As String
            ' This is the canonical request: method, path, an empty query string, one "name:value"
            ' line per signed header, a blank line, the signed header list, and the payload hash.
            ' The header names and values must match exactly what is added to the request below.
            canonicalRequest = "POST" & vbLf & uri & vbLf & vbLf & "content-encoding:amz-1.0" + vbLf & "content-type:application/json; charset=utf-8" & vbLf & "host:" & endpoint & vbLf & "x-amz-date:" & Isodate & vbLf & amz_target & vbLf & vbLf & Accueil.PrintSc("Vfhmalq-Xe]h`gkZ;Zigpckg-ksia;flfk;r-Zix-aTk_;q-]kw-gXl`ar") & vbLf & generateHex(payload2)

            Dim stringToSign As String
            ' The scope date must be the same ddate that goes into the Authorization header.
            stringToSign = algorithm & vbLf & Isodate & vbLf & ddate & "/" + region + "/" + REF_CLIENT + "/" & scopeTerminator & vbLf & generateHex(canonicalRequest)

            ' The value returned by FormatePrix is passed as the secret key of the signing chain.
            Dim signature As String = getSignatureV4(stringToSign, FormatePrix(), ddate, region, REF_CLIENT)

            req.Method = "POST"
            req.KeepAlive = True
            req.Headers.Add("content-encoding:amz-1.0")
            req.ContentType = "application/json; charset=utf-8"
            req.Host = endpoint
            ' The same Isodate that went into canonicalRequest and stringToSign. A different
            ' timestamp here would fail the signature check.
            req.Headers.Add("x-amz-date: " & Isodate)
            req.Headers.Add(amz_target)
            ' The Authorization value combines FENETRE_LOAD, the scope built from ddate, the
            ' signed header list and the lowercase hex signature from getSignatureV4.
            req.Headers.Add(Accueil.PrintSc("nlnakpfmXnbkl: xJJ4-BFwA-Pur256 wkabbakcZh=") & FENETRE_LOAD & "/" & ddate & Accueil.PrintSc("/Xl-q^or-1/Mef^n_rxWm_kpgp\eatLG/^jj4YkaorXjn,LeekX[B^]bbej=]hjrbak-_g_ma\ea;\klqXen-munb;[fmm;t-_jm-[[ma;v-^`q-nZnebg,Jc`j_qhi_=") & signature)
            ' ContentLength is the byte count of the UTF-8 body, not the character count of
            ' payload2, which can differ for non-ASCII text.
            req.ContentLength = payloadData.Length
            Dim streamData As l.Stream = req.GetRequestStream()
            streamData.Write(payloadData, 0, payloadData.Length)
            streamData.Close()
            ' GetResponse throws on an HTTP error status. A 401 is handled in the Catch below, and
            ' every other error leaves CONTENU_COMMANDE_JSON2 empty.
            Dim response As HttpWebResponse = req.GetResponse()
            streamData = response.GetResponseStream()
            Dim reader2 As New l.StreamReader(streamData)
            CONTENU_COMMANDE_JSON2 = reader2.ReadToEnd()
            reader2.Close()
            response.Close()
            ' The time source that succeeded is kept for the following requests, through the
            ' BLOCAGE_METHODE_* flags tested above.
            If methode = "internet" Then
                BLOCAGE_METHODE_INTERNET = True
                BLOCAGE_METHODE_SYSTEME = False
            Else
                BLOCAGE_METHODE_SYSTEME = True
                BLOCAGE_METHODE_INTERNET = False
            End If
        Catch ex As Exception
            ' Only a 401 is handled here and read as a clock problem. Any other failure leaves
            ' CONTENU_COMMANDE_JSON2 empty and ends in the "not found" branch below.
            If ex.Message.Contains("(401)") Then
                ' methode and Isodate go into the details, so the report shows which clock source
                ' produced the rejected timestamp.
                EnvoyerPHP_EAN("PAS_TROUVE-DATE-INCORRECTE?", "APIV5-VB Amaz", "methode=" & methode & "|" & Isodate & "|" & ex.Message)
                Threading.Thread.Sleep(500)
                If PREMIERE_ERREUR = False Then
                    lbResultScan.Text = "Vérifier date et heure du PC"
                Else
                    lbResultScan.Text = "Fiche introuvable"
                End If
                PREMIERE_ERREUR = True
                ' Clearing all three flags makes the next lookup read the server time again and
                ' choose the clock source afresh.
                BLOCAGE_METHODE_INTERNET = False
                BLOCAGE_METHODE_SYSTEME = False
                DATE_INTERNET_LUE = False
                TextBoxEan.Enabled = True
                TextBoxEan.Focus()
                TextBoxEan.Text = ""
                ButtonValider.Enabled = True
                Exit Sub
            End If
        End Try

        'Traitement judicieux du résultat
        If CONTENU_COMMANDE_JSON2 <> Nothing AndAlso CONTENU_COMMANDE_JSON2.Length >= 150 AndAlso Not CONTENU_COMMANDE_JSON2.Contains("{""Errors"":") Then

            Dim OBJET_INFOS_JSON_UNITAIRE As Example
            Try
                OBJET_INFOS_JSON_UNITAIRE = JsonConvert.DeserializeObject(Of Example)(CONTENU_COMMANDE_JSON2)
            Catch ex As Exception
                TextBoxEan.Enabled = True
                TextBoxEan.Focus()
                TextBoxEan.Text = ""
                ButtonValider.Enabled = True
                lbResultScan.Text = "3-Fiche introuvable"
                EnvoyerPHP_EAN("PAS TROUVE-3", "APIV5-VB Amaz", ean & "|" & FLAG_EVAL)

                Exit Sub
            End Try
            Dim COMPTEUR As Integer
            ' Number of returned items. COMPTEUR_SELECTION starts at 0, so a single item is used
            ' without scoring.
            COMPTEUR = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items.Length
            Dim COMPTEUR_SELECTION As Integer = 0

            ' Each item is scored by completeness: title 5, large image 5, EAN 1, first
            ' contributor 1, for a maximum of 12. The strict comparison below keeps the earliest
            ' item on a tie. With one item, or if every item scores 0, item 0 is used.
            If COMPTEUR > 1 Then
                Dim NotationMax As Integer = 0
                Dim Notation As Integer = 0
                Dim TablTitres(COMPTEUR) As String
                Dim TablImagesLarge(COMPTEUR) As String
                Dim TablEans(COMPTEUR) As String
                Dim TablAuteurs(COMPTEUR) As String

                ' Example: item 0 has a title and an EAN (6), and item 1 has a title, a large
                ' image and a contributor (11), so item 1 is selected. Notation is reset after
                ' each item.
                For i = 0 To COMPTEUR - 1
                    Try
                        TablTitres(i) = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(i).ItemInfo.Title.DisplayValue.ToString()
                        Notation += 5
                    Catch ex As Exception
                        TablTitres(i) = ""
                    End Try

                    Try
                        TablImagesLarge(i) = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(i).Images.Primary.Large.URL.ToString()
                        Notation += 5
                    Catch ex As Exception
                        TablImagesLarge(i) = ""
                    End Try

                    Try
                        TablEans(i) = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(i).ItemInfo.ExternalIds.EANs.DisplayValues(0)
                        Notation += 1
                    Catch ex As Exception
                        TablEans(i) = ""
                    End Try
                    Try
                        TablAuteurs(i) = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(i).ItemInfo.ByLineInfo.Contributors(0).Name.ToString()
                        Notation += 1
                    Catch ex As Exception
                        TablAuteurs(i) = ""
                    End Try

                    If Notation > NotationMax Then
                        NotationMax = Notation
                        COMPTEUR_SELECTION = i
                    End If
                    Notation = 0

                Next

            End If

            ' Each field of the selected item is read in its own Try, so a missing part of the
            ' JSON leaves only that field empty and does not stop the others.
            Try
                TITRE_LIVRE = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.Title.DisplayValue.ToString()
            Catch ex As Exception
                TITRE_LIVRE = ""
            End Try

            Try
                IMAGE_GD = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).Images.Primary.Large.URL.ToString()
            Catch ex As Exception
                IMAGE_GD = ""
            End Try

            Try
                LIEN_PRODUIT = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).DetailPageURL.ToString()
                LIEN_PRODUIT = tronquerlien(LIEN_PRODUIT)
            Catch ex As Exception
                LIEN_PRODUIT = ""
            End Try

            Try
                ANNEE_PUBLI_LIVRE = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ContentInfo.PublicationDate.DisplayValue.ToString()
                ANNEE_PUBLI_LIVRE = ConvertStringEnAnnee(ANNEE_PUBLI_LIVRE)
            Catch ex As Exception
                ANNEE_PUBLI_LIVRE = ""
            End Try
            ' The release date is tried only when the publication date is missing or gives an
            ' empty year.
            If ANNEE_PUBLI_LIVRE = "" Then
                Try
                    ANNEE_PUBLI_LIVRE = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ProductInfo.ReleaseDate.DisplayValue.ToString()
                    ANNEE_PUBLI_LIVRE = ConvertStringEnAnnee(ANNEE_PUBLI_LIVRE)
                Catch ex As Exception
                    ANNEE_PUBLI_LIVRE = ""
                End Try
            End If

            Try
                PRIX_NEUF = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).Offers.Listings(0).Price.DisplayAmount
                PRIX_NEUF = enleverdevise(PRIX_NEUF)
            Catch ex As Exception
                PRIX_NEUF = ""
            End Try


            Try
                EAN_PRODUIT = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ExternalIds.EANs.DisplayValues(0)
            Catch ex As Exception
                EAN_PRODUIT = ""
            End Try

            ' Zero when the item has no byline, which makes the contributor loop below run no
            ' times.
            Dim countContrib As Integer
            Try
                countContrib = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors.Length
            Catch ex As Exception
                countContrib = 0
            End Try
            Dim nbActeurs, nbRealisateurs As Integer
            nbActeurs = 0 : nbRealisateurs = 0
            ' Commas are removed from each name because ", " separates names. Example: actors "A,
            ' B" and "C" give "A B, C". Directors are listed the same way in REALISATEUR_LIVRE.
            For i = 0 To countContrib - 1
                ' RoleType is compared exactly with "actor" and "director". Contributors with any
                ' other role appear in neither list.
                If OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).RoleType = "actor" Then
                    nbActeurs += 1
                    If nbActeurs = 1 Then
                        ACTEURS_LIVRE = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).Name.ToString().Replace(",", "")
                    Else
                        ACTEURS_LIVRE += ", " + OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).Name.ToString().Replace(",", "")
                    End If
                End If
                If OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).RoleType = "director" Then
                    nbRealisateurs += 1
                    If nbRealisateurs = 1 Then
                        REALISATEUR_LIVRE = OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).Name.ToString().Replace(",", "")
                    Else
                        REALISATEUR_LIVRE += ", " + OBJET_INFOS_JSON_UNITAIRE.SearchResult.Items(COMPTEUR_SELECTION).ItemInfo.ByLineInfo.Contributors(i).Name.ToString().Replace(",", "")
                    End If
                End If
            Next i


            ' The form is cleared before filling, so fields not found in this item do not show
            ' values from an earlier import.
            FrmIMPORT.Reset_Champs()
            FrmIMPORT.PictureBoxLivre.Image = Nothing
            Dim clientImage As New WebClient
            ' An empty image URL skips the download. A failed download leaves the image empty, and
            ' CheckImage follows the result.
            If IMAGE_GD.Length > 5 Then
                Try
                    Dim MonStreamGD As l.Stream = clientImage.OpenRead(IMAGE_GD)
                    FrmIMPORT.PictureBoxLivre.Image = New Bitmap(System.Drawing.Image.FromStream(MonStreamGD))
                    MonStreamGD.Dispose()
                Catch ex As Exception
                    FrmIMPORT.PictureBoxLivre.Image = Nothing
                End Try
                clientImage.Dispose()
            End If
            ' Each Check box below follows whether its field actually received a value, here
            ' whether an image ended up in the picture box.
            FrmIMPORT.CheckImage.Checked = Not (FrmIMPORT.PictureBoxLivre.Image Is Nothing)

            If TITRE_LIVRE <> "" Then
                ' Mid truncates to the text box limit. For example, a 300 character title with
                ' MaxLength 100 keeps its first 100 characters.
                TITRE_LIVRE = Mid(TITRE_LIVRE, 1, FrmIMPORT.TxtTitre.MaxLength)
                FrmIMPORT.TxtTitre.Text = TITRE_LIVRE
            End If
            FrmIMPORT.CheckTitre.Checked = (TITRE_LIVRE <> "")
            '__________________________ACTEURS__________________________
            If ACTEURS_LIVRE <> "" Then
                ACTEURS_LIVRE = Trim2(ACTEURS_LIVRE)
                ACTEURS_LIVRE = Mid(ACTEURS_LIVRE, 1, FrmIMPORT.TextActeurs.MaxLength)
                FrmIMPORT.TextActeurs.Text = ACTEURS_LIVRE
            End If
            FrmIMPORT.CheckActeurs.Checked = (ACTEURS_LIVRE <> "")
            '__________________________ANNEE_PARUTION__________________________
            If ANNEE_PUBLI_LIVRE <> "" Then
                FrmIMPORT.TextParution.Text = ANNEE_PUBLI_LIVRE
            End If
            ' This tests the text box contents rather than ANNEE_PUBLI_LIVRE, so the box is
            ' checked by whatever the field holds after Reset_Champs and the assignment above.
            FrmIMPORT.CheckDateParution.Checked = (Trim(FrmIMPORT.TextParution.Text) <> "")
            '__________________________REALISATEUR__________________________
            If REALISATEUR_LIVRE <> "" Then
                REALISATEUR_LIVRE = Mid(REALISATEUR_LIVRE, 1, FrmIMPORT.TxtRealisateur.MaxLength)
                FrmIMPORT.TxtRealisateur.Text = REALISATEUR_LIVRE
            End If
            FrmIMPORT.CheckRealisateur.Checked = (REALISATEUR_LIVRE <> "")
            '__________________________PRIX_____________________________________
            If PRIX_NEUF <> "" Then
                PRIX_NEUF = enleverdevise(PRIX_NEUF)
                PRIX_NEUF = Mid(PRIX_NEUF, 1, FrmIMPORT.TextPrix.MaxLength)
                FrmIMPORT.TextPrix.Text = PRIX_NEUF
            End If
            FrmIMPORT.CheckPrix.Checked = (PRIX_NEUF <> "")
            '__________________________LIEN_PRODUIT_____________________________________
            If LIEN_PRODUIT.Length <= FrmIMPORT.TextURL.MaxLength Then
                FrmIMPORT.TextURL.Text = LIEN_PRODUIT
            End If
            FrmIMPORT.CheckLien.Checked = (FrmIMPORT.TextURL.Text <> "")
            If EAN_PRODUIT <> "" Then
                FrmIMPORT.TextEAN.Text = EAN_PRODUIT
            End If
            FrmIMPORT.CheckEAN.Checked = (EAN_PRODUIT <> "")

            TextBoxEan.Enabled = True
            TextBoxEan.Focus()
            TextBoxEan.Text = ""
            ButtonValider.Enabled = True

            ' The title alone decides success. An item with a price and an image but no title
            ' counts as not found.
            If TITRE_LIVRE = "" Then
                lbResultScan.Text = "Fiche introuvable"
                EnvoyerPHP_EAN("PAS_TROUVE-4", "APIV5-VB Amaz", EAN_PRODUIT & "|" & FLAG_EVAL)
            Else
                lbResultScan.Text = "Fiche importée avec succès"

                lbResultScan.Visible = True
                PictureBoxOk.Visible = True
                TextBoxEan.Enabled = True
                TextBoxEan.Focus()
                TextBoxEan.Text = ""
                ButtonValider.Enabled = True
                ' ShowDialog blocks until the import form closes, so the counter and the "OK"
                ' report are only updated afterwards.
                FrmIMPORT.ShowDialog()

                ' Val of a missing or non-numeric setting gives 0, so the count becomes 1.
                NB_LANC_TODAY = CInt(Val(GetSetting("MlongP", "ListItem", "NBL", "0")) + 1)
                SaveSetting("MlongP", "ListItem", "NBL", Trim(NB_LANC_TODAY.ToString))
                EnvoyerPHP_EAN("OK", "APIV5-VB Amaz", EAN_PRODUIT & "|" & FLAG_EVAL & "|methode=" & methode)

            End If
        Else
            Threading.Thread.Sleep(500)
            TextBoxEan.Enabled = True
            TextBoxEan.Focus()
            TextBoxEan.Text = ""
            ButtonValider.Enabled = True
            lbResultScan.Text = "Fiche introuvable"
            EnvoyerPHP_EAN("PAS_TROUVE-2", "APIV5-VB Amaz", ean & "|" & FLAG_EVAL)

        End If

    End Sub
    ''' <summary>
    ''' Derives the signing key by chained HMAC-SHA256: "AWS4" plus the key over the date, then the
    ''' region, the service and "aws4_request", each using the previous result as its key. The final
    ''' HMAC is taken over stringToSign and returned as 64 lowercase hex characters.
    ''' </summary>
    Private Function getSignatureV4(ByVal stringToSign As String, ByVal key As String, ByVal ddate As String, ByVal regionName As String, ByVal serviceName As String) As String
        Dim kSecret As String = "AWS4" + key
        Dim kDate As Byte() = hash_hmac(ddate, kSecret)
        Dim kRegion As Byte() = hash_hmacB(regionName, kDate)
        Dim kService As Byte() = hash_hmacB(serviceName, kRegion)
        ' This literal must equal scopeTerminator in lancement_par_PAPIV5_VB, because the derived
        ' key and the scope in stringToSign have to describe the same credential.
        Dim kSigning As Byte() = hash_hmacB("aws4_request", kService)

        Dim encoding As New System.Text.UTF8Encoding
        Dim messageBytes As Byte() = encoding.GetBytes(stringToSign)
        Dim secretBytes As New HMACSHA256(kSigning)
        Dim signatureBytes As Byte() = secretBytes.ComputeHash(messageBytes)

        ' BitConverter gives "AB-01-…". Removing the dashes and lowering the case gives the
        ' "ab01…" form that the Authorization header expects.
        Return LCase(BitConverter.ToString(signatureBytes).Replace("-", ""))
    End Function


    ''' <summary>
    ''' SHA-256 of the UTF-8 bytes as 64 lowercase hex characters. It is used both for the payload
    ''' hash in the canonical request and for the canonical request hash in stringToSign.
    ''' </summary>
    Public Function generateHex(ByVal str As String) As String
        Dim hash As String = ""
        ' Calculer le hash
        Using sha256 As SHA256 = SHA256.Create()
            ' data  est un tableau de byte()
            Dim data As Byte() = sha256.ComputeHash(Encoding.UTF8.GetBytes(str))

            ' Changer en "hexadécimal"
            For i As Integer = 0 To data.Length - 1
                ' "x2" pads each byte to two digits, so a byte 0x0A gives "0a" and the hash always
                ' has a fixed length.
                hash += data(i).ToString("x2")
            Next
        End Using

        Return hash
    End Function


    ''' <summary>
    ''' Variant of hash_hmac with a byte key, for the steps of the key chain where the key is the
    ''' previous HMAC result.
    ''' </summary>
    Private Function hash_hmacB(ByVal strASigner As String, ByVal SignKey As Byte()) As Byte()
        Dim encoding As New System.Text.UTF8Encoding
        Dim messageBytes As Byte() = encoding.GetBytes(strASigner)
        Dim secretBytes As New HMACSHA256(SignKey)
        Dim signatureBytes As Byte() = secretBytes.ComputeHash(messageBytes)
        Return signatureBytes
    End Function

    ''' <summary>
    ''' Only the first step of the key chain uses this string-key form, because its key is the text
    ''' "AWS4" plus the secret.
    ''' </summary>
    Private Function hash_hmac(ByVal strASigner As String, ByVal SignKey As String) As Byte()
        Dim encoding As New System.Text.UTF8Encoding
        Dim keyBytes As Byte() = encoding.GetBytes(SignKey)
        Dim messageBytes As Byte() = encoding.GetBytes(strASigner)
        Dim secretBytes As New HMACSHA256(keyBytes)
        Dim signatureBytes As Byte() = secretBytes.ComputeHash(messageBytes)
        Return signatureBytes
    End Function

    ' The access key of the lookup service is not provided: FENETRE_LOAD stays empty and the EAN
    ' lookup answers "Temporairement indisponible".
    Private Sub ChoixSite_Load(sender As Object, e As EventArgs) Handles Me.Load
        FENETRE_LOAD = ""
        ' ImportationISBN is the form's default instance, so the import form filled by lookups is
        ' the same one shown by ShowDialog.
        FrmIMPORT = ImportationISBN
    End Sub

    ' Spaces, dashes and other separators typed or scanned with the code are dropped.
    Private Sub ButtonValider_Click(sender As Object, e As EventArgs) Handles ButtonValider.Click
        ' Example: "978 1-234" becomes "9781234". Input with no digits becomes empty and is still
        ' passed to the lookup.
        TextBoxEan.Text = New String(TextBoxEan.Text.Where(Function(c) Char.IsDigit(c)).ToArray())
        lbResultScan.Text = ""
        PictureBoxOk.Visible = False
        ' The label and the OK picture are cleared first, so a result from the previous scan is
        ' not left on screen while this one runs.
        lancement_par_PAPIV5_VB(TextBoxEan.Text)
    End Sub

    ''' <summary>
    ''' Closes this form only. The import form is a separate instance and is not closed here.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the internet time (UTC) from the maker's server (URLPHP setting) for the signature of
    ''' the lookup, and starts the count of the day's lookups (NBL) again on a new day.
    ''' </summary>
    Private Sub DateTime_internet_et_Reset_compteur()
        Try
            Using client As New WebClient
                ' Parsing uses the invariant culture and converts to UTC, so the result compares
                ' directly with DateTime.UtcNow. Any download or parse failure falls to the Catch
                ' below, and lookups then sign with the PC clock.
                DATE_TIME_INTERNET = Date.Parse(client.DownloadString(GetSetting("MlongP", "ListItem", "URLPHP", "http://127.0.0.1:8089/") & "heure.php"), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AdjustToUniversal)
                ' Taken right after the download, so that DATE_PC_INTERNET and DATE_TIME_INTERNET
                ' form a pair whose difference is the PC clock's offset.
                DATE_PC_INTERNET = DateTime.UtcNow
            End Using
            DATE_INTERNET_LUE = True
            ' DNBL holds the yyyyMMdd day of the last reset. A server day that differs sets NBL
            ' back to 0, so the count covers the current day by server time.
            If GetSetting("MlongP", "ListItem", "DNBL", "") <> DATE_TIME_INTERNET.ToString("yyyyMMdd") Then
                SaveSetting("MlongP", "ListItem", "DNBL", DATE_TIME_INTERNET.ToString("yyyyMMdd"))
                SaveSetting("MlongP", "ListItem", "NBL", "0")
            End If
        Catch ex As Exception
            DATE_INTERNET_LUE = False
        End Try
    End Sub

    ' The designer's pictures and icon are not provided: blank placeholders stand in for them.
    Private Class ImagesVides
        Inherits System.ComponentModel.ComponentResourceManager

        ''' <summary>
        ''' Passes the form type on, so resources that are not overridden below are looked up as
        ''' usual.
        ''' </summary>
        Public Sub New(ByVal t As Type)
            MyBase.New(t)
        End Sub

        ''' <summary>
        ''' "$this.Icon" gets a blank 16×16 icon, because the form needs an Icon object there, and
        ''' every other resource name gets a 1×1 blank bitmap.
        ''' </summary>
        Public Overrides Function GetObject(ByVal name As String) As Object
            If name = "$this.Icon" Then Return System.Drawing.Icon.FromHandle(New Bitmap(16, 16).GetHicon())
            Return New Bitmap(1, 1)
        End Function
    End Class

End Class
