Imports System.Resources

Module ModLang
    ' -------------------------------------------------------------------------------
    ' Name : ModLang.vb
    ' Description : ModLang module for RendaVan main project
    ' This Module is created for the selective retrieval of resources in a weak typed environment 
    ' -------------------------------------------------------------------------------

    Public Const MAXKEY As Integer = 2000
    ''' <summary>
    ''' Declared with upper bound MAXKEY, so it has MAXKEY + 1 slots, but only indexes below MAXKEY
    ''' are ever written or read.
    ''' </summary>
    Public ml_resource(MAXKEY) As String

    ''' <summary>
    ''' For example, ml_string(83, "Sluiten") returns "Sluiten" until key 83 has been loaded. IDs of
    ''' MAXKEY or more return an empty string rather than the default.
    ''' </summary>
    Public Function ml_string(ByVal StringID As Integer, Optional ByVal Text As String = "") As String
        If StringID < MAXKEY Then
            If IsNothing(ml_resource(StringID)) Then
                Return Text
            Else
                Return ml_resource(StringID)
            End If
        Else
            Return ""
        End If

    End Function


    Public Sub Readlanguage(ByVal sLang As String)
        'Declare the ResXResourceReader
        Dim resxSet As ResXResourceReader

        'Create a new ResXResourceReader to read strings from.
        resxSet = New Resources.ResXResourceReader("multilang.nl.resx")

        Dim dEntry As System.Collections.IDictionaryEnumerator

        dEntry = resxSet.GetEnumerator()
        Dim sTemp As String
        Dim sKey As String
        Dim iKey As Integer

        While (dEntry.MoveNext())
            sTemp = dEntry.Value.ToString
            ' Drops the first character of the key, so "_179" becomes "179" and fills slot 179.
            ' Keys whose remainder is not numeric, or is MAXKEY or above, are skipped.
            sKey = Mid(dEntry.Key.ToString, 2)
            If IsNumeric(sKey) Then
                iKey = CInt(sKey)
                If iKey < MAXKEY Then
                    ml_resource(iKey) = sTemp
                End If
            End If
        End While
        ' sLang is a code from "0" to "14" given as text. Any other value matches no case, and the
        ' Dutch reader stays in use.
        Select Case sLang
            Case "0"
                resxSet = New Resources.ResXResourceReader("multilang.nl.resx")
            Case "1"
                resxSet = New Resources.ResXResourceReader("multilang.fr.resx")
            Case "2"
                resxSet = New Resources.ResXResourceReader("multilang.en.resx")
            Case "3"
                resxSet = New Resources.ResXResourceReader("multilang.es.resx")
            Case "4"
                resxSet = New Resources.ResXResourceReader("multilang.cz.resx")
            Case "5"
                resxSet = New Resources.ResXResourceReader("multilang.ge.resx")
            Case "6"
                resxSet = New Resources.ResXResourceReader("multilang.gr.resx")
            Case "7"
                resxSet = New Resources.ResXResourceReader("multilang.hu.resx")
            Case "8"
                resxSet = New Resources.ResXResourceReader("multilang.sw.resx")
            Case "9"
                resxSet = New Resources.ResXResourceReader("multilang.it.resx")
            Case "10"
                resxSet = New Resources.ResXResourceReader("multilang.no.resx")
            Case "11"
                resxSet = New Resources.ResXResourceReader("multilang.fi.resx")
            Case "12"
                resxSet = New Resources.ResXResourceReader("multilang.de.resx")
            Case "13"
                resxSet = New Resources.ResXResourceReader("multilang.pl.resx")
            Case "14"
                resxSet = New Resources.ResXResourceReader("multilang.po.resx")
        End Select


        dEntry = resxSet.GetEnumerator()


        ' Overwrites the Dutch values with the chosen language. The table is never cleared, so
        ' entries not in this file keep whatever was loaded earlier.
        While (dEntry.MoveNext())
            'Read a name/value pair.
            sTemp = dEntry.Value.ToString
            sKey = Mid(dEntry.Key.ToString, 2)
            If IsNumeric(sKey) Then
                iKey = CInt(sKey)
                If iKey < MAXKEY Then
                    ml_resource(iKey) = sTemp
                End If
            End If
        End While

    End Sub

End Module
