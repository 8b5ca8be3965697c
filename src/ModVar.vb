' Keeps the program's settings and its customer records in two XML files, and moves the data
' between those files, a DataSet on frmMain and the controls of frmMain or frmGegevens. LoadXML
' and SaveXML handle the COM port and language strings, and write a default file first when none
' exists. The customer routines read and write the dataset's customer table. They look rows up by
' installation number with Select filters and copy fields between a row and the form controls. The
' installation number lookups scan numbers from 1 up to MAXINSTALLATIENUMMER, one Select per
' number.
Imports System.Xml

Module ModVar

    ''' <summary>
    ''' Upper bound of every installation-number scan below; each number in the range costs one
    ''' Select on the customer table.
    ''' </summary>
    Public Const MAXINSTALLATIENUMMER As Integer = 32767
    ''' <summary>
    ''' Search modes passed as the search argument of findInstallatienummer; any other value matches
    ''' no Case, so the function returns its default 0.
    ''' </summary>
    Public Const FIRSTCOL As Integer = 1
    Public Const NEXTCOL As Integer = 2
    Public Const PREVCOL As Integer = 3
    Public Const LASTCOL As Integer = 4
    ''' <summary>
    ''' View codes for findcustomer: only SCREENFRMMAIN selects frmMain, and every other value fills
    ''' frmGegevens.
    ''' </summary>
    Public Const SCREENFRMMAIN As Integer = 1
    Public Const SCREENFRMGEGEVENS As Integer = 2

    ''' <summary>
    ''' Relative file names, so both files resolve against the process's current directory at the
    ''' time of each call.
    ''' </summary>
    Private strParameterFile As String = "Intelli.xml"
    Private strCustomerFile As String = "Customer.xml"

    ''' <summary>
    ''' Defaults that stay in effect when LoadXML finds no matching tag, and that SaveXML writes
    ''' when it creates the file.
    ''' </summary>
    Public strComPort As String = "COM1"
    Public strLang As String = "0"

    Public Sub LoadXML()
        Dim reader As XmlTextReader
        Dim strtag As String

        ' Any error jumps to Err_Sub, which ends the load, so an unreadable file leaves the default
        ' values in place.
        On Error GoTo Err_Sub

        ' A missing file is first written from the current values, so the reader below always has
        ' a file to open and the defaults become the stored settings.
        If System.IO.File.Exists(strParameterFile) = False Then
            SaveXML()
        End If

        reader = New XmlTextReader(strParameterFile)
        ' Without a resolver the reader does not fetch external resources such as a referenced
        ' DTD.
        reader.XmlResolver = Nothing
        While reader.Read()

            ' Only element nodes are inspected; tags are matched by exact, case-sensitive name
            ' anywhere in the document, and a repeated tag overwrites the earlier value.
            If reader.NodeType = XmlNodeType.Element Then
                strtag = reader.Name

                If strtag = "COMPORT" Then
                    ' ReadString returns the element's text content, an empty string for an empty
                    ' element.
                    strComPort = reader.ReadString
                End If

                If strtag = "LANGUAGE" Then
                    strLang = reader.ReadString
                End If

            End If
        End While
        reader.Close()

        Exit Sub
Err_Sub:
        ' Resuming would call a failing Read again and again.
        If Not reader Is Nothing Then reader.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the parameter file completely with one root holding both settings; the element
    ''' names must stay equal to the tags LoadXML looks for, or saved values are ignored on the next
    ''' load.
    ''' </summary>
    Public Sub SaveXML()
        ' Create an XmlTextWriter
        '
        Dim writer As New XmlTextWriter(strParameterFile, Nothing)

        '
        ' Use indentation for readability
        '
        writer.Formatting = Formatting.Indented

        '
        ' Write the start of the document
        '
        writer.WriteStartDocument()

        '
        ' Write the root element
        '
        writer.WriteStartElement("RENDAVAN")

        '
        ' Write the entry
        '
        writer.WriteElementString("COMPORT", strComPort)
        writer.WriteElementString("LANGUAGE", strLang)

        '
        ' End the root element
        '
        writer.WriteEndElement()

        '
        ' End the document -  this closes any open tags
        '
        writer.WriteEndDocument()

        '
        ' Flush and close file
        '
        writer.Flush()
        writer.Close()

    End Sub

#Region "XMLReadFunctions"
    ''' <summary>
    ''' Clearing first keeps ReadXml from adding file rows to rows already held; when no file
    ''' exists, the now empty dataset is written so ReadXml has a file to read.
    ''' </summary>
    Public Sub readCustomerXML()

        frmMain.DsBedrijf1.Clear()

        If System.IO.File.Exists(strCustomerFile) = False Then
            saveCustomerXML()
        End If
        frmMain.DsBedrijf1.ReadXml(strCustomerFile)
    End Sub

    ''' <summary>
    ''' Writes the whole dataset, every table, to the customer file and replaces its contents;
    ''' updatecustomer calls it after each add or update that raised no error.
    ''' </summary>
    Public Sub saveCustomerXML()

        'schrijf de klanten naar de xml file
        frmMain.DsBedrijf1.WriteXml(strCustomerFile)

    End Sub

    Private Sub binding()

    End Sub

    ''' <summary>
    ''' Builds a new customer row from the frmMain controls and appends it to the customer table
    ''' without writing the file; updatecustomer saves afterwards. Columns are addressed by name, so
    ''' each name must exist in the table or the assignment throws.
    ''' </summary>
    Public Sub addcustomer()
        Dim newBedrijf As DataTable = frmMain.DsBedrijf1.Tables("customer")
        Dim newBedrijfsRow As DataRow = newBedrijf.NewRow

        ' CInt throws on empty or non-numeric text; since Rows.Add comes last, a throw anywhere
        ' here leaves the table without a partial row.
        newBedrijfsRow.Item("Installatienummer") = CInt(frmMain.txtInstallatienummer.Text)
        newBedrijfsRow.Item("Bedrijf") = frmMain.txtBedrijf.Text
        newBedrijfsRow.Item("Contactpersoon") = frmMain.txtContactpersoon.Text
        newBedrijfsRow.Item("Straat") = frmMain.txtStraat.Text
        newBedrijfsRow.Item("PostCode") = frmMain.txtPostcode.Text
        newBedrijfsRow.Item("Technieker") = frmMain.txtOnderhoudstechnieker.Text
        newBedrijfsRow.Item("Referentie") = frmMain.txtReferentie.Text
        newBedrijfsRow.Item("Nummer") = frmMain.txtNummer.Text
        newBedrijfsRow.Item("Gemeente") = frmMain.txtGemeente.Text
        newBedrijfsRow.Item("DatumOnderhoud") = frmMain.txtDatumOnderhoud.Text
        newBedrijfsRow.Item("Referentienummer") = frmMain.txtReferentienummer.Text

        ' These columns are stored empty both here and in updatecustomer.
        newBedrijfsRow.Item("Evenementen") = ""
        newBedrijfsRow.Item("BatterijMeetWaarde") = ""

        newBedrijfsRow.Item("Programmatie") = ""
        newBedrijfsRow.Item("Sirenetijd") = frmMain.lblParSirenetijd.Text
        newBedrijfsRow.Item("Sirenetoon") = frmMain.lblParSirenetoon.Text
        newBedrijfsRow.Item("Polariteit") = frmMain.lblParPolariteit.Text
        newBedrijfsRow.Item("Batterijtest") = frmMain.lblParBatterijtest.Text
        newBedrijfsRow.Item("Batterijfoutdetectie") = ""
        newBedrijfsRow.Item("Remotestactiveren") = ""
        newBedrijfsRow.Item("Batterijtestfrequentie") = frmMain.lblBatterijtestfrequentie.Text

        newBedrijfsRow.Item("Siemensmeting") = frmMain.lblParSiemensmeting.Text
        newBedrijfsRow.Item("Holdoffmeting") = frmMain.lblParHoldoffMeting.Text
        newBedrijfsRow.Item("Geluidstest") = frmMain.lblGeluidsTest.Text
        newBedrijfsRow.Item("Tampertest") = frmMain.lblTampertest.Text
        newBedrijfsRow.Item("Geluidtesttijd") = frmMain.lblGeluidtesttijd.Text
        newBedrijfsRow.Item("Tampertesttijd") = frmMain.lblTampertesttijd.Text

        newBedrijfsRow.Item("Firmware") = frmMain.lblFirmWareVersie.Text
        newBedrijfsRow.Item("Gebalanceerd") = frmMain.lblParGebalanceerd.Text
        newBedrijfsRow.Item("ShowPolariteit") = ""
        newBedrijfsRow.Item("ShowTriggerPolariteit") = ""
        newBedrijfsRow.Item("BatterijMaandTeller") = ""
        newBedrijfsRow.Item("Evenmententeller") = ""

        'Evenmenten
        newBedrijfsRow.Item("EvenementWeek") = frmMain.strweek
        newBedrijfsRow.Item("EvenementDag") = frmMain.strDag
        newBedrijfsRow.Item("EvenementUur") = frmMain.strUur
        newBedrijfsRow.Item("EvenementMin") = frmMain.strMin
        newBedrijfsRow.Item("EvenementNr") = frmMain.strNrEvenement
        newBedrijfsRow.Item("EvenementSiemens") = frmMain.strSiemens
        newBedrijfsRow.Item("ActieEvenement") = frmMain.strActieEvenement

        newBedrijf.Rows.Add(newBedrijfsRow)

    End Sub

    ''' <summary>
    ''' Saves the form's customer data: inserts a row when the installation number is not in the
    ''' table, otherwise overwrites the first match in place, then rewrites the customer file.
    ''' </summary>
    Public Sub updatecustomer()

        ' Any failing statement is skipped. A failure, such as an empty installation number in
        ' addcustomer, is shown, and the file is then not written.
        On Error Resume Next

        ' Single quotes are doubled so the typed text stays one string literal in the filter
        ' expression; when several rows match, only foundRows(0) is edited.
        Dim foundRows() As DataRow = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & Replace(frmMain.txtInstallatienummer.Text, "'", "''") & "'")

        If foundRows.Length = 0 Then
            'Nieuwe klant toevoegen
            addcustomer()
            ' An error inside addcustomer returns control here under Resume Next, so Err.Number
            ' shows it and the save is skipped.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OkOnly, ml_string(307, "Klantengegevens")) : Exit Sub
            saveCustomerXML()

        Else
            foundRows(0).Item("Bedrijf") = frmMain.txtBedrijf.Text
            foundRows(0).Item("Contactpersoon") = frmMain.txtContactpersoon.Text
            foundRows(0).Item("Straat") = frmMain.txtStraat.Text
            foundRows(0).Item("PostCode") = frmMain.txtPostcode.Text
            foundRows(0).Item("Technieker") = frmMain.txtOnderhoudstechnieker.Text
            foundRows(0).Item("Referentie") = frmMain.txtReferentie.Text
            foundRows(0).Item("Nummer") = frmMain.txtNummer.Text
            foundRows(0).Item("Gemeente") = frmMain.txtGemeente.Text
            foundRows(0).Item("DatumOnderhoud") = frmMain.txtDatumOnderhoud.Text
            foundRows(0).Item("Referentienummer") = frmMain.txtReferentienummer.Text

            foundRows(0).Item("Evenementen") = ""
            foundRows(0).Item("BatterijMeetWaarde") = ""


            foundRows(0).Item("Programmatie") = ""
            foundRows(0).Item("Sirenetijd") = frmMain.lblParSirenetijd.Text
            foundRows(0).Item("Sirenetoon") = frmMain.lblParSirenetoon.Text
            foundRows(0).Item("Polariteit") = frmMain.lblParPolariteit.Text
            foundRows(0).Item("Batterijtest") = frmMain.lblParBatterijtest.Text
            foundRows(0).Item("Batterijfoutdetectie") = ""
            foundRows(0).Item("Remotestactiveren") = ""
            foundRows(0).Item("Batterijtestfrequentie") = frmMain.lblBatterijtestfrequentie.Text
            ' Unlike addcustomer, these four columns come from frmMain.IngesteldSirene rather than
            ' from the frmMain labels.
            foundRows(0).Item("Siemensmeting") = frmMain.IngesteldSirene.Siemensmeting
            foundRows(0).Item("Holdoffmeting") = frmMain.IngesteldSirene.Holdoffmeting
            foundRows(0).Item("Geluidstest") = frmMain.IngesteldSirene.Geluidstest
            foundRows(0).Item("Tampertest") = frmMain.IngesteldSirene.Tampertest
            foundRows(0).Item("Geluidtesttijd") = frmMain.lblGeluidtesttijd.Text
            foundRows(0).Item("Tampertesttijd") = frmMain.lblTampertesttijd.Text
            foundRows(0).Item("Firmware") = frmMain.lblFirmWareVersie.Text
            foundRows(0).Item("Gebalanceerd") = frmMain.lblParGebalanceerd.Text
            foundRows(0).Item("ShowPolariteit") = ""
            foundRows(0).Item("ShowTriggerPolariteit") = ""
            foundRows(0).Item("BatterijMaandTeller") = ""
            foundRows(0).Item("Evenmententeller") = ""

            foundRows(0).Item("EvenementWeek") = frmMain.strweek
            foundRows(0).Item("EvenementDag") = frmMain.strDag
            foundRows(0).Item("EvenementUur") = frmMain.strUur
            foundRows(0).Item("EvenementMin") = frmMain.strMin
            foundRows(0).Item("EvenementNr") = frmMain.strNrEvenement
            foundRows(0).Item("EvenementSiemens") = frmMain.strSiemens
            foundRows(0).Item("ActieEvenement") = frmMain.strActieEvenement

            ' AcceptChanges marks the row Unchanged; WriteXml writes current values either way, so
            ' the file still receives the edits.
            foundRows(0).AcceptChanges()

            ' Err keeps the last failure among the assignments above, since Resume Next skipped
            ' each failing one.
            If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OkOnly, ml_string(307, "Klantengegevens")) : Exit Sub
            saveCustomerXML()

        End If

    End Sub

    ''' <summary>
    ''' Loads the record for installatienummer into either form, or clears that form's fields when
    ''' no row matches. Resume Next skips any failing line, such as a missing column, and continues
    ''' with the rest.
    ''' </summary>
    Public Sub findcustomer(ByVal view As Integer, ByVal installatienummer As String)
        Dim foundRows() As DataRow
        ' Stays -1, an empty type label, when the stored firmware is no number.
        Dim iVaste As Integer = -1

        On Error Resume Next

        'Instellingen Sirene evenementen
        frmMain.strweek = ""
        frmMain.strDag = ""
        frmMain.strUur = ""
        frmMain.strMin = ""
        frmMain.strNrEvenement = ""
        frmMain.strSiemens = ""
        frmMain.strActieEvenement = ""

        foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & Replace(installatienummer, "'", "''") & "'")

        ' On no match the installation number box itself is left as typed; only the other fields
        ' are emptied.
        If foundRows.Length = 0 Then
            If view = SCREENFRMMAIN Then
                frmMain.txtBedrijf.Text = ""
                frmMain.txtContactpersoon.Text = ""
                frmMain.txtStraat.Text = ""
                frmMain.txtPostcode.Text = ""
                frmMain.txtOnderhoudstechnieker.Text = ""
                frmMain.txtReferentie.Text = ""
                frmMain.txtNummer.Text = ""
                frmMain.txtGemeente.Text = ""
                frmMain.txtDatumOnderhoud.Text = ""
                frmMain.txtReferentienummer.Text = ""
            Else
                frmGegevens.txtBedrijf.Text = ""
                frmGegevens.txtContactpersoon.Text = ""
                frmGegevens.txtStraat.Text = ""
                frmGegevens.txtPostcode.Text = ""
                frmGegevens.txtOnderhoudstechnieker.Text = ""
                frmGegevens.txtReferentie.Text = ""
                frmGegevens.txtNummer.Text = ""
                frmGegevens.txtGemeente.Text = ""
                frmGegevens.txtDatumOnderhoud.Text = ""
                frmGegevens.txtReferentienummer.Text = ""
            End If


        Else
            If view = SCREENFRMMAIN Then
                ' The frmMain view fills only the customer text fields and the event strings; the
                ' sirene parameter labels are filled only in the frmGegevens branch.
                frmMain.txtInstallatienummer.Text = foundRows(0).Item("Installatienummer").ToString
                frmMain.lblParInstallatienummer.Text = foundRows(0).Item("Installatienummer").ToString
                frmMain.txtBedrijf.Text = foundRows(0).Item("Bedrijf").ToString
                frmMain.txtContactpersoon.Text = foundRows(0).Item("ContactPersoon").ToString
                frmMain.txtStraat.Text = foundRows(0).Item("Straat").ToString
                frmMain.txtPostcode.Text = foundRows(0).Item("Postcode").ToString
                frmMain.txtOnderhoudstechnieker.Text = foundRows(0).Item("Technieker").ToString
                frmMain.txtReferentie.Text = foundRows(0).Item("Referentie").ToString
                frmMain.txtNummer.Text = foundRows(0).Item("Nummer").ToString
                frmMain.txtGemeente.Text = foundRows(0).Item("Gemeente").ToString
                frmMain.txtDatumOnderhoud.Text = foundRows(0).Item("DatumOnderhoud").ToString
                frmMain.txtReferentienummer.Text = foundRows(0).Item("Referentienummer").ToString

                'Evenementen
                frmMain.strweek = foundRows(0).Item("EvenementWeek").ToString
                frmMain.strDag = foundRows(0).Item("EvenementDag").ToString
                frmMain.strUur = foundRows(0).Item("EvenementUur").ToString
                frmMain.strMin = foundRows(0).Item("EvenementMin").ToString
                frmMain.strNrEvenement = foundRows(0).Item("EvenementNr").ToString
                frmMain.strSiemens = foundRows(0).Item("EvenementSiemens").ToString
                frmMain.strActieEvenement = foundRows(0).Item("ActieEvenement").ToString


            Else
                frmGegevens.txtInstallatienummer.Text = foundRows(0).Item("Installatienummer").ToString
                frmGegevens.lblParInstallatienummer.Text = foundRows(0).Item("Installatienummer").ToString
                frmGegevens.txtBedrijf.Text = foundRows(0).Item("Bedrijf").ToString
                frmGegevens.txtContactpersoon.Text = foundRows(0).Item("ContactPersoon").ToString
                frmGegevens.txtStraat.Text = foundRows(0).Item("Straat").ToString
                frmGegevens.txtPostcode.Text = foundRows(0).Item("Postcode").ToString
                frmGegevens.txtOnderhoudstechnieker.Text = foundRows(0).Item("Technieker").ToString
                frmGegevens.txtReferentie.Text = foundRows(0).Item("Referentie").ToString
                frmGegevens.txtNummer.Text = foundRows(0).Item("Nummer").ToString
                frmGegevens.txtGemeente.Text = foundRows(0).Item("Gemeente").ToString
                frmGegevens.txtDatumOnderhoud.Text = foundRows(0).Item("DatumOnderhoud").ToString
                frmGegevens.txtReferentienummer.Text = foundRows(0).Item("Referentienummer").ToString

                frmGegevens.lblParSirenetijd.Text = foundRows(0).Item("Sirenetijd").ToString
                frmGegevens.lblParSirenetoon.Text = foundRows(0).Item("Sirenetoon").ToString
                frmGegevens.lblParPolariteit.Text = foundRows(0).Item("Polariteit").ToString
                frmGegevens.lblParBatterijtest.Text = foundRows(0).Item("Batterijtest").ToString
                frmGegevens.lblBatterijtestfrequentie.Text = foundRows(0).Item("Batterijtestfrequentie").ToString
                frmGegevens.lblParSiemensmeting.Text = foundRows(0).Item("Siemensmeting").ToString


                ' Stored values whose first six characters are "System" are shown as an empty
                ' label; any other value is shown as is.
                If Mid(foundRows(0).Item("Holdoffmeting").ToString, 1, 6) = "System" Then
                    frmGegevens.lblParHoldoffMeting.Text = ""
                Else
                    frmGegevens.lblParHoldoffMeting.Text = foundRows(0).Item("Holdoffmeting").ToString
                End If


                frmGegevens.lblFirmWareVersie.Text = foundRows(0).Item("Firmware").ToString
                ' The last decimal digit of the firmware number picks the type label: firmware 123
                ' gives 3 and strProfessional, 130 gives 0 and strGraad4, 125 gives 5 and an empty
                ' label.
                iVaste = CInt(frmGegevens.lblFirmWareVersie.Text)
                Select Case iVaste Mod 10
                    Case 0 : frmGegevens.lblTypeSIrene.Text = frmMain.strGraad4
                    Case 3 : frmGegevens.lblTypeSIrene.Text = frmMain.strProfessional
                    Case 2 : frmGegevens.lblTypeSIrene.Text = frmMain.strInvisible
                    Case Else : frmGegevens.lblTypeSIrene.Text = ""
                End Select
                frmGegevens.lblParGebalanceerd.Text = foundRows(0).Item("Gebalanceerd").ToString

                'Evenementen
                frmMain.strweek = foundRows(0).Item("EvenementWeek").ToString
                frmMain.strDag = foundRows(0).Item("EvenementDag").ToString
                frmMain.strUur = foundRows(0).Item("EvenementUur").ToString
                frmMain.strMin = foundRows(0).Item("EvenementMin").ToString
                frmMain.strNrEvenement = foundRows(0).Item("EvenementNr").ToString
                frmMain.strSiemens = foundRows(0).Item("EvenementSiemens").ToString
                frmMain.strActieEvenement = foundRows(0).Item("ActieEvenement").ToString

            End If


        End If

    End Sub

    ''' <summary>
    ''' Steps through the customer table by installation number and tests each candidate with its
    ''' own Select. FIRSTCOL returns the lowest number from 1, NEXTCOL the nearest above nummer,
    ''' PREVCOL the nearest below, and LASTCOL the highest from nummer upward. With rows 3 and 8 and
    ''' nummer 5: FIRSTCOL gives 3, NEXTCOL 8, PREVCOL 3, LASTCOL 8.
    ''' </summary>
    Public Function findInstallatienummer(ByVal search As Integer, ByVal nummer As Integer) As Integer
        Dim foundRows() As DataRow
        Dim i As Integer
        ' Keeps the caller's value, because nummer is changed before the NEXTCOL and PREVCOL loops
        ' and this copy is returned when they find nothing.
        Dim newnummer As Integer = nummer
        'search = (1 first)  - (2 next) - (3 prev) - (4 last)

        Select Case search
            Case FIRSTCOL
                For i = 1 To MAXINSTALLATIENUMMER
                    foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & i & "'")

                    If foundRows.Length <> 0 Then
                        'Eerste Installatie nummer gevonden 
                        findInstallatienummer = i
                        Exit For
                    End If

                Next i
            Case NEXTCOL
                nummer = nummer + 1
                For i = nummer To MAXINSTALLATIENUMMER
                    foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & i & "'")

                    If foundRows.Length <> 0 Then
                        'Eerste Installatie nummer gevonden vanaf huidige installatienummer
                        Return i
                    End If

                Next
                findInstallatienummer = newnummer
            Case PREVCOL
                ' Values of 1 and below are not decremented, so with nummer 1 the search starts at
                ' 1 and returns 1 itself when that row exists; the loop runs down to 0.
                If (nummer > 1) Then nummer = nummer - 1
                For i = nummer To 0 Step -1
                    foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & i & "'")

                    If foundRows.Length <> 0 Then
                        'Eerste Installatie nummer gevonden vanaf huidige installatienummer
                        Return i
                    End If

                Next
                findInstallatienummer = newnummer
            Case LASTCOL

                ' No early exit: each match overwrites the result, so the highest match wins. When
                ' nothing matches from nummer up, the result is 0; rows 3 and 8 with nummer 9 give
                ' 0.
                For i = nummer To MAXINSTALLATIENUMMER
                    foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & i & "'")

                    If foundRows.Length <> 0 Then
                        'Laatse Installatie nummer gevonden vanaf huidige installatienummer
                        findInstallatienummer = i
                    End If

                Next i
        End Select

    End Function

    ''' <summary>
    ''' Puts the lowest unused installation number into frmMain and clears the customer fields for a
    ''' new entry; rows 1, 2 and 4 give 3. When every number up to MAXINSTALLATIENUMMER is taken,
    ''' nothing changes.
    ''' </summary>
    Public Sub findNextInstallatienummer()
        Dim foundRows() As DataRow
        Dim i As Integer

        For i = 1 To MAXINSTALLATIENUMMER
            foundRows = frmMain.DsBedrijf1.Tables("customer").Select("InstallatieNummer='" & i & "'")

            If foundRows.Length = 0 Then
                'Eerste vrije Installatie nummer gevonden vanaf 1
                frmMain.txtInstallatienummer.Text = CStr(i)
                frmMain.txtBedrijf.Text = ""
                frmMain.txtContactpersoon.Text = ""
                frmMain.txtStraat.Text = ""
                frmMain.txtPostcode.Text = ""
                frmMain.txtOnderhoudstechnieker.Text = ""
                frmMain.txtReferentie.Text = ""
                frmMain.txtNummer.Text = ""
                frmMain.txtGemeente.Text = ""
                frmMain.txtDatumOnderhoud.Text = ""
                frmMain.txtReferentienummer.Text = ""

                Exit For
            End If

        Next i

    End Sub

    ''' <summary>
    ''' Sets the binding position of the "categories" table to 0, then moves back one and forward
    ''' one. The currency manager keeps Position inside the row range, so -1 stays at 0 and the
    ''' following +1 lands on row 1 when the table has two or more rows.
    ''' </summary>
    Sub recordbinding()
        Dim newRecord As DataTable = frmMain.DsBedrijf1.Tables("categories")

        frmMain.BindingContext.Item(newRecord).Position = 0

        frmMain.BindingContext.Item(newRecord).Position -= 1
        frmMain.BindingContext.Item(newRecord).Position += 1

    End Sub
#End Region

End Module
