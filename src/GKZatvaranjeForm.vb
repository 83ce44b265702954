' Lets the user match a payment for one partner against that partner's open items. The grid is
' filled from clsZatvaranjeStavki.ZatvaranjeRacunaKupDob as of NaDan, and a check-mark column
' picks the rows the payment closes. Each selection change runs UpdateSummary, which rewrites
' every row's closed and open amounts and the three totals, and keeps the unallocated remainder in
' txtOtvoreneUplate. btnAutomatski ticks rows in grid order until the payment is used up, and on
' confirmation ZatvaranjePrenos passes each selected row, then the remainder, to the caller
' through SetZatvaranjeRacunaCallBack.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' The caller must set the public properties and the callback before the form is shown, because
''' Load reads Partner, PartnerNaziv, NaDan, isKupci and IznosUplate right away.
''' </summary>
Public Class GKZatvaranjeForm
  ''' <summary>
  ''' Set once the check-mark selection has been created, so repeated PopulateGrid calls attach only
  ''' one GridCheckMarkSelection to GView.
  ''' </summary>
  private bDodaoSelect as boolean = false
  private bDozvoliCustomIzmjene as boolean =   false

''' <summary>
''' While True, UpdateSummary returns at once, so selection events raised during loading or
''' repopulating do not rewrite row amounts.
''' </summary>
Private isLoading As Boolean

  Public Property Partner As String

  Public Property isKupci As Boolean

  Public Property IznosUplate As Decimal

  Public Property NaDan As Date

  Public Property isNew As Boolean

  Public Property PartnerNaziv As String

  Public Property DoneseniDok As String

Public Property DonesenaObrJed As String

Public Property DoneseniKonto As String

Public Property DoneseniProtuKonto As String

  Private _SetZatvaranjeRacunaCallBack As SetZatvaranjeRacunaDelegat

  ''' <summary>
  ''' If this is never set, ZatvaranjePrenos passes nothing on but still returns True, and the form
  ''' closes.
  ''' </summary>
  Public WriteOnly Property SetZatvaranjeRacunaCallBack As SetZatvaranjeRacunaDelegat
      Set(ByVal value As SetZatvaranjeRacunaDelegat)
          _SetZatvaranjeRacunaCallBack = value
      End Set
  End Property

Private Sub GKZatvaranjeForm_Load(ByVal sender As Object, ByVal e As System. EventArgs ) Handles MyBase . Load

        Me.isLoading = True

        ' Must run before PopulateGrid because it seeds the three total boxes that UpdateSummary
        ' later reads.
        RESURSI ()

        lblPartner.Text =  Partner & " " & PartnerNaziv

        lblPartner.Text = "(" & Partner & ") " & PartnerNaziv & " ..::.. " &  LR ( 104, -1)   & ":"  & NaDan

        ' Not-yet-due items are left out at first; cePrikaziSve reloads with them included.
        PopulateGrid (False)

        ' Automatic matching is only offered when there is a positive payment to distribute.
        if IznosUplate > 0 then

            btnAutomatski . Enabled = True

        end if

        Me.isLoading = False

    end sub

 Private sub RESURSI ()
    ' The title depends on whether the form is for customers (isKupci) or the other side.
    if isKupci then

       text = LR ( 935, -1)

    else

      text = LR ( 936, -1)

    end if

        colRACUN . Caption = LR ( 1522, -1)              REM dok

        colDATUM . Caption = LR ( 261, -1)                REM datum

        colIZNOS . Caption = LR ( 709, -1)                REM iznos

        colZATVORENO . Caption = LR ( 1183, -1)      REM zatvoreno

        colOTVORENO . Caption = LR ( 1914, -1)            REM otvoreno

        colOPIS . Caption = LR ( 182, -1)                  REM opis

        lblUkupnoUplate . Text = LR ( 2762, -1)      REM ukupno uplaceno

        lblZatvoreneUplate . Text = LR ( 2764, -1)   REM zatvoreno

        lblOtvoreneUplate . Text = LR ( 2766, -1)    REM otvoreno

        btnIzlaz . Text = LR ( 56, 0)               REM izlaz

        btnZatvaranje . Text = LR ( 162, 0)           REM zatvaranje

        btnPonisti . Text = LR ( 2759, 1)             REM ponisti

        btnAutomatski . Text = LR ( 2760, 0)        REM automatski

        ' Initial state: nothing is closed yet, so the open remainder equals the whole payment,
        ' e.g. 1000 total, 0.00 closed, 1000.00 open.
        txtUkupnoUplate . Text  = FormatNumber ( IznosUplate, 2)

        txtZatvoreneUplate . Text  = FMDec( 0D , 2)

     txtOtvoreneUplate . Text  = FMDec ( IznosUplate , 2)

        cePrikaziSve . Text = LR ( 325, -1)            REM prikazi i neDospjele

    end sub

 Private sub PopulateGrid (iNacin as boolean )
        dim Parteri as string

        dim prefiksParteri as string =String.Empty

        ' The partner code is wrapped in single quotes before EncryptString, and the result is
        ' prefixed with prefiksParteri.
        Parteri = EncryptString("'" & Partner & "'" , prefiksParteri)

        Parteri = prefiksParteri & Parteri

        bDozvoliCustomIzmjene = True

        Dim dt as New data.datatable("Zatvaranje" )

        ' iNacin comes from cePrikaziSve, and the firm's ZatvaranjeHronoloski setting is passed
        ' negated.
        dt = clsZatvaranjeStavki. ZatvaranjeRacunaKupDob ( NaDan , Parteri , isKupci , Not ( GetFirma().ZatvaranjeHronoloski) ,  iNacin,False,2,0)

        ' One RecordMoj per row, built from that row's ZATVORENO value and kept in the same order
        ' as dt, so CustomUnboundColumnData can find it by ListSourceRowIndex.
        array = New collections. ArrayList ()

        for i as integer  =0 to dt . Rows . Count -1

         array . Add (RecordMoj . Kreiraj (dt . Rows (i)("ZATVORENO" )))

        next

        GCRacuni . DataSource = dt

        If Not bDodaoSelect Then

              bDodaoSelect = True

            Me . selektiranO = New GridCheckMarkSelection ( GView , False )

            selektiranO . CheckMarkColumn . VisibleIndex =0

        End If

        ' A reload gives fresh amounts, so any earlier ticks are dropped.
        selektiranO . ClearSelection ()

     bDozvoliCustomIzmjene = false

    end sub

 Private sub btnPonisti_Click (ByVal sender As Object, ByVal e As System. EventArgs ) Handles btnPonisti . Click

     ' Clearing the selection lets UpdateSummary put every unselected row back to its
     ' DonesenoZatvoreno amounts.
     if GView . RowCount <> 0 then

        selektiranO . ClearSelection ()

        UpdateSummary ()

    end if

    end sub

Private sub btnAutomatski_Click (ByVal sender As Object, ByVal e As System. EventArgs ) Handles btnAutomatski . Click

     ' With no payment amount there is nothing to distribute.
     if CDec ( txtUkupnoUplate . Text ) = 0  then   exit sub

        dim i as integer

     dim iznosPreostalo as decimal  = txtOtvoreneUplate . Text

     dim iznosPotrebnoDa as decimal   =0D

        ' Rows already ticked are skipped. Each untouched row with an open amount is ticked while
        ' money remains, e.g. 1000 left and open items 600, 700 and 200: the 600 row leaves 400,
        ' the 700 row is ticked for a partial close and leaves 0, and the 200 row stays unticked.
        If iznosPreostalo > 0 Then

            For i = 0 To GView . RowCount -1

                If selektiranO . IsRowSelected ( i ) Then Continue For

                iznosPotrebnoDa =  GView . GetRowCellValue ( i , colOTVORENO )

                If iznosPotrebnoDa <> 0 AndAlso iznosPreostalo > 0 Then

                    If iznosPreostalo - iznosPotrebnoDa >= 0 Then

                        selektiranO . SelectRow ( i , True )

                        iznosPreostalo = iznosPreostalo - iznosPotrebnoDa

                    Else

                        selektiranO . SelectRow ( i , True )

                        iznosPreostalo = 0D

                    End If

                End If

            Next

            ' Recomputed once more after the loop so the totals match all new ticks.
            UpdateSummary ()

        End If

    end sub

 Private sub btnZatvaranje_Click (ByVal sender As Object, ByVal e As System. EventArgs ) Handles btnZatvaranje . Click

     if ZatvaranjePrenos () then

        me . Close ()

    end if

    end sub

 Private sub btnIzlaz_Click (ByVal sender As Object, ByVal e As System. EventArgs ) Handles btnIzlaz . Click

     ' Leaving this way invokes no callback, so no matching is passed on.
     Sviraj ("OTKAZ" )

     Me . Close ()

    end sub

  Private sub UpdateSummary ()

     if isLoading then return

        dim i as integer

        dim iznosUkupnoZatvoreno as decimal =0D

        dim iznosOtvoreno as decimal =0D

        dim zatvoreno as decimal =0D

        ' For each row, the amount newly closed by this form is ZATVORENO minus DonesenoZatvoreno,
        ' and the total of these is what the payment covers.
        For i = 0 To GView . RowCount -1

           decDonesenoZatvoreno = GView . GetRowCellValue (i,colDonesenoZatvoreno)

            If selektiranO . IsRowSelected ( i ) Then

                ' Rows already fully closed (OTVORENO 0) are left unchanged, so repeated passes do
                ' not add to them again.
                If CDec ( GView . GetRowCellValue ( i , colOTVORENO ) ) > 0 Then

                    If CDec ( txtUkupnoUplate . Text ) > 0 Then

                        ' The remainder compared here is the one shown before this pass, because
                        ' txtOtvoreneUplate is only rewritten after the loop. Example: remainder
                        ' 400 and row open 700 take the else branch, so ZATVORENO grows by 400 and
                        ' OTVORENO drops to 300. An equal remainder also takes the else branch and
                        ' leaves OTVORENO at 0.
                        If CDec ( txtOtvoreneUplate . Text ) > CDec ( GView . GetRowCellValue ( i , colOTVORENO ) ) Then

                            ' Full close: ZATVORENO becomes the whole IZNOS. With IZNOS 600 and
                            ' DonesenoZatvoreno 100 this adds 500 to the total.
                            GView . SetRowCellValue ( i , colZATVORENO , GView . GetRowCellValue ( i , colIZNOS ))

                            GView . SetRowCellValue ( i , colOTVORENO ,  0D )

                        Else

                            zatvoreno = CDec ( GView . GetRowCellValue ( i , colZATVORENO ) ) + CDec ( txtOtvoreneUplate . Text )

                            GView . SetRowCellValue ( i , colZATVORENO , zatvoreno)

                            zatvoreno = CDec ( GView . GetRowCellValue ( i , colOTVORENO ) ) - CDec ( txtOtvoreneUplate . Text )

                            GView . SetRowCellValue ( i , colOTVORENO , zatvoreno)

                        End If

                    Else

                        GView . SetRowCellValue ( i , colZATVORENO , GView . GetRowCellValue ( i , colIZNOS ))

                        GView . SetRowCellValue ( i , colOTVORENO ,  0D )

                    End If

                End If

            Else

                ' An unticked row that was changed earlier is reset, with ZATVORENO set back to
                ' DonesenoZatvoreno and OTVORENO set to IZNOS minus that amount.
                If CDec ( GView . GetRowCellValue ( i , colZATVORENO ) ) > 0 Then

                    iznosOtvoreno = ( GView . GetRowCellValue ( i , colIZNOS ) - GView . GetRowCellValue ( i , colDonesenoZatvoreno  ) )

                    iznosOtvoreno =  FormatNumber ( iznosOtvoreno, 2)

                    GView . SetRowCellValue ( i , colOTVORENO , iznosOtvoreno )

                    GView . SetRowCellValue ( i , colZATVORENO , GView . GetRowCellValue ( i , colDonesenoZatvoreno ))

                End If

            End If

            zatvoreno = GView . GetRowCellValue ( i , colZATVORENO )

            zatvoreno = GView . GetRowCellValue (i,  colDonesenoZatvoreno)

            iznosUkupnoZatvoreno +=  GView . GetRowCellValue ( i , colZATVORENO ) - GView . GetRowCellValue (i,  colDonesenoZatvoreno)

        Next

        txtZatvoreneUplate . Text  = FormatNumber ( iznosUkupnoZatvoreno, 2)

        ' The remainder is only recomputed when there is a payment; a negative result means more
        ' was closed than paid, and ZatvaranjePrenos rejects it.
        If CDec ( txtUkupnoUplate . Text ) > 0 Then

            txtOtvoreneUplate . Text = CDec ( txtUkupnoUplate . Text ) - iznosUkupnoZatvoreno

            txtOtvoreneUplate . Text  = FormatNumber ( txtOtvoreneUplate . Text, 2)

        End If

    end sub

 Private sub selektiranO_Changed (ByVal sender As Object, ByVal e As System. EventArgs ) Handles selektiranO . Changed

        UpdateSummary ()

    end sub

 Private sub cePrikaziSve_CheckedChanged (ByVal sender As Object, ByVal e As System. EventArgs ) Handles cePrikaziSve . CheckedChanged

       ' isLoading suppresses UpdateSummary during the rebuild; the explicit call afterwards then
       ' recomputes once for the new rows.
       Me .isLoading =True

      If cePrikaziSve . Checked  = True Then

        PopulateGrid ( True)

    else

       PopulateGrid (  False)

    end if

     Me . isLoading =False

     UpdateSummary ()

    end sub

 Private Function ZatvaranjePrenos () As Boolean

     dim sveokODBIO as boolean =true

        ' A negative remainder means the ticked rows take more than the payment.
        If CDec ( txtOtvoreneUplate . Text ) < 0 Then

          WarningMessage (LR ( 324, -1))

            Return False

        End If

        dim SelektiranoCount as integer  = selektiranO . SelectedCount

        If SelektiranoCount = 0 Then

         WarningMessage (LR ( 175, -1))               REM Niste odabrali ni jedan iznos

            Return False

        End If

       ' Each ticked row is passed with its KONTO, RACUN, OBRJED and ID, and with the amount
       ' closed here (ZATVORENO minus DonesenoZatvoreno). Then one final call carries the payment
       ' remainder against DoneseniKonto.
       If Me . isNew Then

            For i = 0 To GView . RowCount -1

                If selektiranO . IsRowSelected ( i ) AndAlso Not( _SetZatvaranjeRacunaCallBack Is Nothing) Then

                        _SetZatvaranjeRacunaCallBack . Invoke( Partner , GView . GetRowCellValue ( i , colKONTO ) , _
                                            (GView . GetRowCellValue ( i , colZATVORENO ) - _
                                              GView . GetRowCellValue ( i , colDonesenoZatvoreno) ), _
                                              GView . GetRowCellValue ( i , colRACUN ), _
                                              GView . GetRowCellValue ( i , colOBRJED), _
                                              Me . isKupci, _
                                              GView . GetRowCellValue ( i , colID ) , _
                                             True, _
                                              "Uplata po RN. " & GView . GetRowCellValue ( i , colRACUN ) ,  DoneseniDok, True, DoneseniProtuKonto)

                End If

        Next

            ' A positive remainder is passed with the partner. Otherwise the final call goes with
            ' an empty partner and the non-positive remainder.
            If CDec ( txtOtvoreneUplate . Text ) > 0 Then

                If Not _SetZatvaranjeRacunaCallBack Is Nothing Then

                    _SetZatvaranjeRacunaCallBack . Invoke ( Partner , DoneseniKonto , CDec ( txtOtvoreneUplate . Text ),DoneseniDok, DonesenaObrJed ,Me . isKupci, 0 , False, "Uplata po RN. ",DoneseniDok, True, DoneseniProtuKonto)

                End If

            Else

                If Not _SetZatvaranjeRacunaCallBack Is Nothing Then

                    _SetZatvaranjeRacunaCallBack . Invoke ( String.Empty, DoneseniKonto , CDec ( txtOtvoreneUplate . Text ),DoneseniDok, DonesenaObrJed, Me . isKupci, 0 , False, "Uplata po RN. ",DoneseniDok, Me . isNew, DoneseniProtuKonto)

                End If

            End If

        Else

     ' Same as the isNew branch, except that grid row index 0 gets False in the eleventh argument
     ' where every other ticked row gets True.
     For i = 0 To GView . RowCount -1

            If selektiranO . IsRowSelected ( i ) AndAlso Not( _SetZatvaranjeRacunaCallBack Is Nothing) Then

if i=0 then

            _SetZatvaranjeRacunaCallBack . Invoke( Partner , GView . GetRowCellValue ( i , colKONTO ) , _
                                            (GView . GetRowCellValue ( i , colZATVORENO ) - _
                                              GView . GetRowCellValue ( i , colDonesenoZatvoreno) ), _
                                              GView . GetRowCellValue ( i , colRACUN ), _
                                              GView . GetRowCellValue ( i , colOBRJED), _
                                              Me . isKupci, _
                                              GView . GetRowCellValue ( i , colID ) , _
                                             True, _
                                              "Uplata po RN. " & GView . GetRowCellValue ( i , colRACUN ) , DoneseniDok ,false,DoneseniProtuKonto)

else

                    _SetZatvaranjeRacunaCallBack . Invoke( Partner , GView . GetRowCellValue ( i , colKONTO ) , _
                                            (GView . GetRowCellValue ( i , colZATVORENO ) - _
                                              GView . GetRowCellValue ( i , colDonesenoZatvoreno) ), _
                                              GView . GetRowCellValue ( i , colRACUN ), _
                                              GView . GetRowCellValue ( i , colOBRJED), _
                                              Me . isKupci, _
                                              GView . GetRowCellValue ( i , colID ) , _
                                             True, _
                                              "Uplata po RN. " & GView . GetRowCellValue ( i , colRACUN ) , DoneseniDok,True, DoneseniProtuKonto)

end if

                End If

        Next

        If CDec ( txtOtvoreneUplate . Text ) > 0 Then

            If Not _SetZatvaranjeRacunaCallBack Is Nothing Then

                _SetZatvaranjeRacunaCallBack . Invoke ( Partner , DoneseniKonto , CDec ( txtOtvoreneUplate . Text ),DoneseniDok, DonesenaObrJed ,Me . isKupci, 0 , False, "Uplata po RN. ",DoneseniDok, True, DoneseniProtuKonto)

            End If

        Else

            If Not _SetZatvaranjeRacunaCallBack Is Nothing Then

                _SetZatvaranjeRacunaCallBack . Invoke ( String.Empty, DoneseniKonto , CDec ( txtOtvoreneUplate . Text ),DoneseniDok, DonesenaObrJed, Me . isKupci, 0 , False, "Uplata po RN. ",DoneseniDok, Me . isNew, DoneseniProtuKonto)

            End If

        End If

        End If

        Return sveokODBIO

    end function

    ''' <summary>
    ''' Every unbound Decimal column reads the Zatvoreno of the RecordMoj at the row's data source
    ''' index. The count check skips rows beyond the list, and only reads are served.
    ''' </summary>
    Private Sub GView_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GView.CustomUnboundColumnData

        If Not array Is Nothing AndAlso e.ListSourceRowIndex < array.Count Then

            Dim recordz As RecordMoj = TryCast(array(e.ListSourceRowIndex), RecordMoj)

            If Not recordz Is Nothing Then

                Select Case e.Column.UnboundType

                    Case DevExpress.Data.UnboundColumnType.Decimal

                        If e.IsGetData Then

                            e.Value = recordz.Zatvoreno

                        End If

                End Select

            End If

        End If

    End Sub

    ''' <summary>
    ''' Declared WithEvents so that selektiranO_Changed receives its Changed event.
    ''' </summary>
    private WithEvents selektiranO as GridCheckMarkSelection
  dim decDonesenoZatvoreno As New Decimal
  ''' <summary>
  ''' Stays Nothing until PopulateGrid first runs; CustomUnboundColumnData checks for that.
  ''' </summary>
  private array as collections. ArrayList   =nothing
End Class
