''' <summary>
''' Builds a label layout for a Zebra printer from the page size, the margins, the barcode settings
''' and a text template. The constructor first sizes the two barcode fields and the HTML field to
''' the printable area. It then hides or moves the barcodes and gives any freed space to the HTML
''' field. Next it fills the template's bracketed placeholders with document, partner and unit data.
''' Finally it wraps the result in a font tag for the HTML field and sets the Code128 field to the
''' document number.
''' </summary>
Public Class RMLabeleReportZebra2
    Sub New(ByVal ZebraMarginLeft As Integer, ByVal ZebraMarginRight As Integer, ByVal ZebraMarginTop As Integer, ByVal ZebraMarginBottom As Integer, ByVal ZebraWidth As Integer, ByVal ZebraHeight As Integer, ByVal ZebraFontName As String, ByVal ZebraFontSize As Integer, ByVal ZebraTemp As String, ByVal PrikaziEAN13 As Boolean, ByVal PrikaziCode128 As Boolean, ByVal DuzinaNaziva As Integer, ByVal EAN13LocationVelicina As String, ByVal Code128LocationVelicina As String, ByVal myDok As String, ByVal myDatDok As String, ByVal myVrstaDokumenta As String, ByVal myKupacID As String, ByVal myPrimalac As String, ByVal myObrJed As String, ByVal myNacinIsporuke As String)

        InitializeComponent()

        ' margine
        Me.Margins = New Printing.Margins(ZebraMarginLeft, ZebraMarginRight, ZebraMarginTop, ZebraMarginBottom)

        ' izmjer podloge
        Me.PageWidth = ZebraWidth
        Me.PageHeight = ZebraHeight

        ' Each barcode spans the printable width. For example, a width of 400 with left and right
        ' margins of 10 gives 380.
        Me.fldEAN13.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, Me.fldEAN13.SizeF.Height) 'Default EAN13
        Me.fldCode128.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, Me.fldCode128.SizeF.Height) 'Defaut Code128
        ' The HTML field takes the height left after both barcodes. For example, a height of 300
        ' with margins of 5 and 5 and barcode heights of 50 and 40 leaves 300-10-50-40 = 200.
        Me.fldHTML.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, ZebraHeight - ZebraMarginTop - ZebraMarginBottom - Me.fldEAN13.SizeF.Height - Me.fldCode128.SizeF.Height)
        ' With the numbers above, Code128 sits at y = 50 + 200 = 250, directly under the EAN13
        ' band and the HTML field.
        Me.fldCode128.LocationF = New PointF(0, Me.fldEAN13.SizeF.Height + Me.fldHTML.SizeF.Height)

        If PrikaziEAN13 = False Then
            Me.fldEAN13.Visible = False
        End If
        If PrikaziCode128 = False Then
            Me.fldCode128.Visible = False
        End If
        ' A hidden EAN13 gives up its band, so the HTML field moves to the top and grows by that
        ' height.
        If PrikaziEAN13 = False Then
            Me.fldHTML.LocationF = New PointF(0, 0)
            Me.fldHTML.HeightF = Me.fldHTML.HeightF + Me.fldEAN13.HeightF
        End If
        ' A hidden Code128 only adds its height to the HTML field; the field's position stays the
        ' same.
        If PrikaziCode128 = False Then
            Me.fldHTML.HeightF = Me.fldHTML.HeightF + Me.fldCode128.HeightF
        End If
        If PrikaziEAN13 = True Then
            ' A custom position is given as "x,y,width,height" and overrides the default layout.
            ' An empty string keeps the default layout.
            If EAN13LocationVelicina <> "" Then
                Try
                    ' If a part will not convert or there are fewer than four parts, the Catch
                    ' discards the error. Any properties assigned before the failure keep their
                    ' new values.
                    Dim tmpEAN13LocationVelicina() As String = EAN13LocationVelicina.Split(","c)
                    Me.fldEAN13.LocationF = New PointF(CSng(tmpEAN13LocationVelicina(0).ToString), CSng(tmpEAN13LocationVelicina(1).ToString))
                    Me.fldEAN13.SizeF = New SizeF(CSng(tmpEAN13LocationVelicina(2).ToString), CSng(tmpEAN13LocationVelicina(3).ToString))
                    ' The barcode is brought to the front so it draws above the HTML field, which
                    ' now starts at the top and may overlap it.
                    Me.fldEAN13.BringToFront()
                    Me.fldHTML.LocationF = New PointF(0, 0)
                Catch

                End Try
            End If
        End If
        If PrikaziCode128 = True Then
            If Code128LocationVelicina <> "" Then
                Try
                    ' Uses the same "x,y,width,height" format and the same silent handling of a
                    ' failed parse as EAN13.
                    Dim tmpCode128LocationVelicina() As String = Code128LocationVelicina.Split(","c)
                    Me.fldCode128.LocationF = New PointF(CSng(tmpCode128LocationVelicina(0).ToString), CSng(tmpCode128LocationVelicina(1).ToString))
                    Me.fldCode128.SizeF = New SizeF(CSng(tmpCode128LocationVelicina(2).ToString), CSng(tmpCode128LocationVelicina(3).ToString))
                    Me.fldCode128.BringToFront()
                Catch

                End Try
            End If
        End If


        ' sadržaj
        Dim tmpSadrzaj As String = ""
        Dim tmpSadrzajFONT As String = ""
        tmpSadrzaj = ZebraTemp

        ' Each placeholder is replaced wherever it occurs, and any placeholder not handled below
        ' stays in the text as written.
        tmpSadrzaj = tmpSadrzaj.Replace("[DOKUMENT]", myDok)
        tmpSadrzaj = tmpSadrzaj.Replace("[DATUM]", myDatDok)
        tmpSadrzaj = tmpSadrzaj.Replace("[VRSTADOKUMENTA]", myVrstaDokumenta)
        tmpSadrzaj = tmpSadrzaj.Replace("[PRIMALAC]", myPrimalac)
        tmpSadrzaj = tmpSadrzaj.Replace("[NACIN_ISPORUKE]", myNacinIsporuke)

        ' Partner placeholders are filled only when a customer ID is given. The partner object is
        ' disposed once its fields have been copied.
        If myKupacID <> "" Then
            Dim tmpPartnerInfo As New classPartneri(myKupacID)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_NAZIV]", tmpPartnerInfo.Naziv)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_ADRESA]", tmpPartnerInfo.Ulica)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_GRAD]", tmpPartnerInfo.GradIme)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_ZIP]", tmpPartnerInfo.Zip)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_TEL]", tmpPartnerInfo.Tel)
            tmpSadrzaj = tmpSadrzaj.Replace("[PARTNER_EMAIL]", tmpPartnerInfo.Email)
            tmpPartnerInfo.Dispose()
        End If

        If myObrJed <> "" Then
            tmpSadrzaj = tmpSadrzaj.Replace("[OBRJED_NAZIV]", classObrJed.GetObrJedNaziv(myObrJed))
        End If

        '' FONT
        tmpSadrzajFONT = "<font face='" & ZebraFontName & "' size='" & ZebraFontSize & "'>"
        ' The font tag carries the configured face and size into the HTML markup.
        tmpSadrzajFONT += tmpSadrzaj
        tmpSadrzajFONT += "</font>"

        ' A font size of zero or less keeps the field's existing size.
        Me.fldHTML.Font = New Drawing.Font(Me.fldHTML.Font.FontFamily, If(ZebraFontSize > 0, ZebraFontSize, Me.fldHTML.Font.Size), Me.fldHTML.Font.Style)
        Me.fldHTML.Html = tmpSadrzajFONT

        ' The Code128 barcode encodes the document number.
        Me.fldCode128.Text = myDok

    End Sub

End Class
