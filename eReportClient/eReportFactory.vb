' Moves report data between the typed DataSet1 and an indented XML document in both directions,
' and pads a loaded DataSet with placeholder rows. SaveXML first marks key and "zt" columns
' hidden, then walks the company, facility and nested child rows through named relations, and
' hands each row to WriteXMLRow, which emits one element per visible, non-null column. OpenXML
' rebuilds a fresh DataSet1 by reading nodes in document order. It keeps one pending row at a time
' and links each new row to the key of the most recently started parent element. CheckDS then adds
' missing production, injection, inventory, disposition and pressure rows so each facility has a
' fixed set of entries; CheckNull maps DBNull to an empty string or a caller-supplied default.
Imports System.Xml

Public Class eReportFactory

#Region "FormOutput to XML"

    ''' <summary>
    ''' Writes the whole document in one pass and closes the writer in Finally, so a writer cannot
    ''' be reused after this call. Any failure is rethrown as a plain Exception whose message starts
    ''' with "SavexML: ".
    ''' </summary>
    Public Sub SaveXML(ByVal dseReport As DataSet1, ByVal xWriter As XmlTextWriter)
        Dim drowFac As DataRow
        Dim drowFac2 As DataRow
        Dim drowInjection As DataRow
        Dim drowInjection2 As DataRow
        Dim drowInjPress As DataRow
        Dim drowInjPress2 As DataRow
        Dim drowProduction As DataRow
        Dim drowDisposition As DataRow
        Dim drowInventory As DataRow

        Try
            ' Must run before any row is written, because WriteXMLRow skips only columns whose
            ' ColumnMapping is Hidden; without it PrimaryKey, ForeignKey, ParentKey and "zt"
            ' columns would appear as elements. The changed mappings stay on the passed DataSet
            ' after this method returns.
            SetHiddenElements(dseReport)

            xWriter.Formatting = Formatting.Indented
            xWriter.Indentation = 2

            ' False makes the XML declaration carry standalone="no".
            xWriter.WriteStartDocument(False)

            '*** root element ***
            xWriter.WriteStartElement("eReport", "http://ereport.example/xml/eReport3_5.xsd")
            ' The xsi namespace and schema location are written as ordinary prefixed attributes on
            ' the root element, right after it is opened and before any child element.
            xWriter.WriteAttributeString("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
            xWriter.WriteAttributeString("xsi:schemaLocation", "http://ereport.example/eReport3_5 http://ereport.example/xml/eReport3_5.xsd")

            '*** Writes Company Information to XML file ***
            xWriter.WriteStartElement("Company")
            ' Only the first company row is written; an empty tblXMLCompany makes Rows(0) throw,
            ' and that error surfaces through the catch below. CheckNull turns a DBNull CompID
            ' into an empty element.
            xWriter.WriteElementString("CompID", CheckNull(dseReport.tblXMLCompany.Rows(0).Item("CompID")))

            '*** Write Facility Information to XML file ***
            For Each drowFac In dseReport.tblXMLFacility.Rows
                ' A facility whose FacID is DBNull or "" is skipped together with all of its child
                ' rows; only a debug line records it.
                If drowFac("FacID") Is System.DBNull.Value Then
                    System.Diagnostics.Debug.WriteLine("drowFac is null")
                ElseIf drowFac("FacID") = "" Then
                    System.Diagnostics.Debug.WriteLine("drowFac is empty")
                Else
                    ' Inside each Facility element the order follows these loops: the facility's
                    ' own columns, then Production (each with its Dispositions), Injection (each
                    ' with its InjPress rows), Inventory, and finally Facility2 (with Injection2
                    ' and InjPress2). Reordering the loops reorders the output.
                    xWriter.WriteStartElement("Facility")
                    WriteXMLRow(xWriter, drowFac)

                    ' Relation names must match those defined in DataSet1 exactly; GetChildRows
                    ' throws an ArgumentException for an unknown relation name.
                    For Each drowProduction In drowFac.GetChildRows("tblXMLFacilitytblXMLProduction")

                        xWriter.WriteStartElement("Production")
                        WriteXMLRow(xWriter, drowProduction)

                        For Each drowDisposition In drowProduction.GetChildRows _
                                ("tblXMLProductiontblXMLDisposition")
                            xWriter.WriteStartElement("Disposition")
                            WriteXMLRow(xWriter, drowDisposition)
                            xWriter.WriteEndElement()
                        Next

                        xWriter.WriteEndElement()
                    Next


                    For Each drowInjection In drowFac.GetChildRows("tblXMLFacilitytblXMLInjection")
                        xWriter.WriteStartElement("Injection")
                        WriteXMLRow(xWriter, drowInjection)

                        For Each drowInjPress In drowInjection.GetChildRows("tblXMLInjectiontblXMLInjPress")
                            xWriter.WriteStartElement("InjPress")
                            WriteXMLRow(xWriter, drowInjPress)
                            xWriter.WriteEndElement()
                        Next

                        xWriter.WriteEndElement()
                    Next


                    For Each drowInventory In drowFac.GetChildRows("tblXMLFacilitytblXMLInventory")
                        xWriter.WriteStartElement("Inventory")
                        WriteXMLRow(xWriter, drowInventory)
                        xWriter.WriteEndElement()
                    Next


                    For Each drowFac2 In drowFac.GetChildRows("tblXMLFacilitytblXMLFacility2")
                        xWriter.WriteStartElement("Facility2")
                        WriteXMLRow(xWriter, drowFac2)

                        For Each drowInjection2 In drowFac2.GetChildRows("tblXMLFacility2tblXMLInjection2")
                            xWriter.WriteStartElement("Injection2")
                            WriteXMLRow(xWriter, drowInjection2)

                            For Each drowInjPress2 In _
                                    drowInjection2.GetChildRows("tblXMLInjection2tblXMLInjPress2")
                                xWriter.WriteStartElement("InjPress2")
                                WriteXMLRow(xWriter, drowInjPress2)
                                xWriter.WriteEndElement()
                            Next

                            xWriter.WriteEndElement()
                        Next
                        xWriter.WriteEndElement()
                    Next

                    ' Closes the Facility element opened above, after all four child groups have
                    ' been written.
                    xWriter.WriteEndElement()

                End If

            Next

            ' The first call closes Company and the second closes the eReport root, because
            ' Facility elements are nested inside Company.
            xWriter.WriteEndElement()
            xWriter.WriteEndElement()
            xWriter.WriteEndDocument()

        Catch exp As Exception
            Throw New System.Exception("SavexML: " & exp.Message)
        Finally
            ' Runs on success and on failure, so partial output is flushed and the writer is
            ' closed in either case.
            xWriter.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Hides every column, in every table, whose name is exactly PrimaryKey, ForeignKey or
    ''' ParentKey, or that starts with "zt". The comparisons are case-sensitive, so a column named
    ''' "ZT..." stays visible.
    ''' </summary>
    Private Sub SetHiddenElements(ByRef DS As DataSet)
        'Hide Elements in DAtSet
        Dim xCol As DataColumn
        Dim dt As DataTable
        For Each dt In DS.Tables
            For Each xCol In dt.Columns
                If xCol.ColumnName = "PrimaryKey" Or xCol.ColumnName = "ForeignKey" _
                     Or xCol.ColumnName = "ParentKey" Or xCol.ColumnName.StartsWith("zt") Then
                    xCol.ColumnMapping = Data.MappingType.Hidden
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Emits one child element per column of the row, in column order, named after the column.
    ''' Hidden columns and DBNull values are left out completely rather than written as empty
    ''' elements.
    ''' </summary>
    Private Sub WriteXMLRow(ByVal xWriter As XmlTextWriter, ByVal dRow As DataRow)
        Dim dtTab As DataTable
        Dim xCol As Short
        Dim ColVal As String

        Try
            dtTab = dRow.Table
            For xCol = 0 To dRow.Table.Columns.Count - 1
                If dtTab.Columns(xCol).ColumnMapping <> Data.MappingType.Hidden Then
                    If Not dRow.Item(xCol) Is System.DBNull.Value Then
                        ' Booleans are written in lowercase ("true"/"false") instead of the VB
                        ' string form "True"/"False".
                        If System.Type.GetTypeCode(dRow.Item(xCol).GetType) = TypeCode.Boolean Then
                            If CType(dRow.Item(xCol), Boolean) Then
                                ColVal = "true"
                            Else
                                ColVal = "false"
                            End If
                            xWriter.WriteElementString(dRow.Table.Columns(xCol).ColumnName, ColVal)
                        ElseIf System.Type.GetTypeCode(dRow.Item(xCol).GetType) = TypeCode.DateTime Then
                            ' In this custom format "T" is not a specifier, so it is copied
                            ' literally between date and time; no fractional seconds or time-zone
                            ' offset are written.
                            xWriter.WriteElementString(dRow.Table.Columns(xCol).ColumnName, Format(dRow.Item(xCol), "yyyy-MM-ddTHH:mm:ss"))
                        Else
                            ' All other types go through VB's string conversion of the stored
                            ' value.
                            xWriter.WriteElementString(dRow.Table.Columns(xCol).ColumnName, CType(dRow.Item(xCol), String))
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            Throw New System.Exception("WriteXMLRow: " & ex.Message)
        End Try

    End Sub

#End Region

#Region "FormInput from XML"

    ''' <summary>
    ''' Loads the whole file into an XmlDocument and then replaces the caller's ds (passed ByRef)
    ''' with a new DataSet1 that holds only what this file contains. A load failure happens before
    ''' the Try, so the caller's ds is left untouched in that case.
    ''' </summary>
    Public Sub OpenXML(ByRef ds As DataSet1, ByVal FileName As String)

        Dim doc As New XmlDocument()
        ' With no resolver, external resources referenced by the document are not fetched while it
        ' loads.
        doc.XmlResolver = Nothing
        doc.Load(FileName)

        Dim drowCurr As DataRow

        Dim xReader As XmlNodeReader = New XmlNodeReader(doc)

        ' Each key holds the PrimaryKey of the most recently started row at its level. Every child
        ' row takes its parent's key at the moment it starts, so a child element always attaches
        ' to the last parent element that came before it in the file.
        Dim xCompKey, xFacKey, xFac2Key, xInjKey, xInjPKey, xInj2Key, xInjP2Key, xInvKey, xProdKey, xDispKey As Integer
        Dim xCol As String
        Dim xName As String
        Dim dtabCurr As DataTable

        Try
            ' Rows from the file are added here; nothing is merged into any earlier DataSet.
            ds = New DataSet1()
            'read the document

            dtabCurr = Nothing
            ' dtabCurr and drowCurr form a single pending row. It is added to its table only when
            ' the next recognized element starts, or in Finally, because end elements are ignored.
            drowCurr = Nothing

            xCol = ""
            ' Example: for <Facility><FacID>A</FacID><Production>..., the Facility row is created
            ' on <Facility>, FacID is set from the text node, and the row is added to its table
            ' when <Production> starts.
            While xReader.Read()
                Select Case xReader.NodeType
                    Case XmlNodeType.Element
                        If xReader.IsStartElement() Then
                            Select Case xReader.Name
                                Case "Company"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLCompany
                                    drowCurr = ds.tblXMLCompany.NewRow
                                    ' Reads PrimaryKey right after NewRow, so the column must
                                    ' already hold a value at that point, as an auto-increment
                                    ' column does; a DBNull there would make CInt throw.
                                    xCompKey = CInt(drowCurr("PrimaryKey"))

                                Case "Facility"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLFacility
                                    drowCurr = ds.tblXMLFacility.NewRow
                                    drowCurr("ForeignKey") = xCompKey
                                    xFacKey = CInt(drowCurr("PrimaryKey"))

                                Case "Facility2"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLFacility2
                                    drowCurr = ds.tblXMLFacility2.NewRow
                                    drowCurr("ForeignKey") = xFacKey
                                    ' Facility2 rows get the facility key in both ForeignKey and
                                    ' ParentKey.
                                    drowCurr("ParentKey") = xFacKey
                                    xFac2Key = CInt(drowCurr("PrimaryKey"))

                                Case "Production"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLProduction
                                    drowCurr = ds.tblXMLProduction.NewRow
                                    drowCurr("ForeignKey") = xFacKey
                                    xProdKey = CInt(drowCurr("PrimaryKey"))

                                Case "Disposition"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLDisposition
                                    drowCurr = ds.tblXMLDisposition.NewRow
                                    drowCurr("ForeignKey") = xProdKey
                                    xDispKey = CInt(drowCurr("PrimaryKey"))

                                Case "Injection"

                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLInjection
                                    drowCurr = ds.tblXMLInjection.NewRow
                                    drowCurr("ForeignKey") = xFacKey
                                    xInjKey = CInt(drowCurr("PrimaryKey"))

                                Case "InjPress"

                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLInjPress
                                    drowCurr = ds.tblXMLInjPress.NewRow
                                    drowCurr("ForeignKey") = xInjKey
                                    xInjPKey = CInt(drowCurr("PrimaryKey"))

                                Case "Injection2"

                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLInjection2
                                    drowCurr = ds.tblXMLInjection2.NewRow
                                    drowCurr("ForeignKey") = xFac2Key
                                    xInj2Key = CInt(drowCurr("PrimaryKey"))

                                Case "InjPress2"

                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLInjPress2
                                    drowCurr = ds.tblXMLInjPress2.NewRow
                                    drowCurr("ForeignKey") = xInj2Key
                                    xInjP2Key = CInt(drowCurr("PrimaryKey"))

                                Case "Inventory"
                                    If Not drowCurr Is Nothing Then
                                        dtabCurr.Rows.Add(drowCurr)
                                    End If
                                    dtabCurr = ds.tblXMLInventory
                                    drowCurr = ds.tblXMLInventory.NewRow
                                    drowCurr("ForeignKey") = xFacKey
                                    xInvKey = CInt(drowCurr("PrimaryKey"))

                                Case Else
                                    ' Any unrecognized element is taken as a column name of the
                                    ' pending row once a table has been chosen; elements before
                                    ' Company, such as the root, leave xCol empty. xCol is not
                                    ' cleared afterwards, and a name that is not a column of the
                                    ' current table makes the assignment below throw.
                                    If Not dtabCurr Is Nothing Then xCol = xReader.Name
                            End Select

                        End If
                    Case XmlNodeType.Text
                        If xCol <> "" Then
                            ' This tests the type of the value already in the cell, not the column
                            ' type. A fresh cell holding DBNull therefore takes the else branch,
                            ' and the raw text is left to the column's own conversion.
                            If drowCurr.Item(xCol).GetType.Name = "Boolean" Then
                                drowCurr.Item(xCol) = CType(xReader.Value, Boolean)
                            Else
                                drowCurr.Item(xCol) = xReader.Value
                            End If
                        End If
                    Case XmlNodeType.CDATA
                    Case XmlNodeType.ProcessingInstruction
                    Case XmlNodeType.Comment
                    Case XmlNodeType.XmlDeclaration
                    Case XmlNodeType.Document
                    ' These node types, end elements included, are ignored; that is why rows stay
                    ' pending until the next recognized start element.
                    Case XmlNodeType.EndElement
                End Select

            End While

        Catch exp As Exception
            Throw exp
        Finally
            ' Also runs after a failure, so the row being filled when the error occurred is still
            ' added, and ds keeps everything read up to that point.
            If Not drowCurr Is Nothing Then
                dtabCurr.Rows.Add(drowCurr)
            End If

            If Not xReader Is Nothing Then
                xReader.Close()
            End If

        End Try

    End Sub

#End Region

#Region "Utility"

    'Scan the DS and make sure Minimum UI can proceed 
    Public Sub CheckDS(ByRef dseReport As DataSet)

        ' Narrowing assignment outside the Try: a DataSet that is not a DataSet1 fails here,
        ' without the "Err in CheckDS" prefix.
        Dim ds As DataSet1 = dseReport
        Dim dRowFac As DataSet1.tblXMLFacilityRow
        Dim dRowFac2 As DataSet1.tblXMLFacility2Row
        Dim dRowInj2 As DataSet1.tblXMLInjection2Row
        Dim dRowInjPres2 As DataSet1.tblXMLInjPress2Row
        Dim dRowInjection As DataSet1.tblXMLInjectionRow

        Dim dRowInjPres As DataSet1.tblXMLInjPressRow
        Dim dRowInventory As DataSet1.tblXMLInventoryRow
        Dim dRowProduction As DataSet1.tblXMLProductionRow
        Dim dRowDisposition As DataSet1.tblXMLDispositionRow

        ' For dispositions each slot stores the 1-based position of the matching row instead of 1;
        ' only zero versus nonzero is tested later.
        Dim xDisp(3) As Short

        Dim xDispType() As String = {"Flare", "Trans", "Used", "Other"}
        Dim xGasDispType() As String = {"Sold", "Used", "Flared"}
        ' Indexes match the xDisp slots: an empty slot 0 adds a "Sold" row and an empty slot 1
        ' adds a "1" row.
        Dim xOilDispType() As String = {"Sold", "1"}

        Dim xProductType() As String = {"Oil", "Water", "Gas"}
        Dim xInjectType() As String = {"Gas", "Water", "N2"}
        Dim xInventoryType() As String = {"Gas_SI", "Gas_PR", "Oil_SI", "Oil_PR", "SI", "AI"}
        Dim xInjectionTypes() As String = {"Tubing", "Tubing-Casing", "LongString-Surf"}

        ' Flag arrays: a slot becomes 1 when a child row of the matching type is seen, and each
        ' slot still 0 afterwards gets a placeholder row. VB bounds are upper indexes, so xProd(2)
        ' has three slots and xInv(6) has seven, of which six are used.
        Dim xProd(2) As Short
        Dim xInj(2) As Short
        Dim xInv(6) As Short
        Dim xInP(2) As Short

        Dim s1 As Short
        Dim s2 As Short
        Try
            'Check records on mandatory tables, throw exception if none found

            s1 = ds.tblXMLFacility.Rows.Count
            ' s1 is reused as an inner loop counter, but VB evaluates the For bound once, so the
            ' number of facilities visited is fixed at the count taken above.
            For s2 = 0 To s1 - 1
                dRowFac = ds.tblXMLFacility.Rows(s2)

                Try
                    'Insure at least 1 injectionpressure exists for Each injection
                    For Each dRowFac2 In dRowFac.GetChildRows("tblXMLFacilitytblXMLFacility2")
                        ' Reset for each Facility2. Locations are collected across all of its
                        ' Injection2 rows, but any missing ones are added under the first
                        ' Injection2 only (see below).
                        Array.Clear(xInP, 0, 3)

                        For Each dRowInj2 In dRowFac2.GetChildRows("tblXMLFacility2tblXMLInjection2")
                            For Each dRowInjPres2 In dRowInj2.GetChildRows("tblXMLInjection2tblXMLInjPress2")
                                Select Case dRowInjPres2.Item("InjPressLoc")
                                    Case "Tubing"
                                        xInP(0) = 1
                                    Case "Tubing-Casing"
                                        xInP(1) = 1
                                    Case "LongString-Surf"
                                        xInP(2) = 1
                                End Select
                            Next
                        Next

                        'Insure at least 1 injection type for each Facility2
                        If dRowFac2.GetChildRows("tblXMLFacility2tblXMLInjection2").Length < 1 Then
                            ' A Facility2 without injections gets one "Brine" Injection2 linked by
                            ' ForeignKey, so the row read at index 0 below always exists.
                            dRowInj2 = ds.tblXMLInjection2.NewRow
                            dRowInj2.Item("ForeignKey") = dRowFac2.Item("PrimaryKey")
                            dRowInj2.Item("InjFluid") = "Brine"
                            ds.tblXMLInjection2.AddtblXMLInjection2Row(dRowInj2)
                        End If
                        dRowInj2 = dRowFac2.GettblXMLInjection2Rows(0)
                        ' Example: if the first Injection2 has only a "Tubing" pressure row,
                        ' "Tubing-Casing" and "LongString-Surf" rows with that injection's key are
                        ' added.
                        For s1 = 0 To 2
                            If xInP(s1) = 0 Then
                                dRowInjPres2 = ds.tblXMLInjPress2.NewRow
                                dRowInjPres2.Item("ForeignKey") = dRowInj2.Item("PrimaryKey")
                                dRowInjPres2.Item("InjPressLoc") = xInjectionTypes(s1)
                                ds.tblXMLInjPress2.AddtblXMLInjPress2Row(dRowInjPres2)
                            End If
                        Next
                    Next
                Catch ex As Exception
                    Throw New System.Exception("CheckDS-Fac2: " & ex.Message)
                End Try

                Try
                    'Insure Attention that at least one row exists for Production type
                    Array.Clear(xProd, 0, 3)

                    For Each dRowProduction In dRowFac.GetChildRows("tblXMLFacilitytblXMLProduction")
                        Select Case dRowProduction("ProdType")
                            Case "Oil"
                                xProd(0) = 1
                            Case "Water"
                                xProd(1) = 1
                            Case "Gas"
                                xProd(2) = 1
                        End Select
                    Next
                    ' Adds a row with null quantity for each product missing from Oil, Water and
                    ' Gas, in that order; a facility with only Gas gets Oil and Water rows.
                    For s1 = 0 To 2
                        If xProd(s1) = 0 Then
                            dRowProduction = ds.tblXMLProduction.NewRow
                            dRowProduction.Item("ForeignKey") = dRowFac.Item("PrimaryKey")
                            dRowProduction.Item("ProdType") = xProductType(s1)
                            dRowProduction.Item("ProdQuantity") = DBNull.Value
                            ds.tblXMLProduction.AddtblXMLProductionRow(dRowProduction)
                        End If
                    Next
                Catch ex As Exception
                    Throw New System.Exception("CheckDS -Production: " & ex.Message)
                End Try

                Try
                    'Insure Attention that at least one injection in each fluid category
                    Array.Clear(xProd, 0, 3)

                    ' xProd is reused here as the flag set for the injection fluids Gas, Water and
                    ' N2.
                    For Each dRowInjection In dRowFac.GetChildRows("tblXMLFacilitytblXMLInjection")
                        Select Case dRowInjection("InjFluid")
                            Case "Gas"
                                xProd(0) = 1
                            Case "Water"
                                xProd(1) = 1
                            Case "N2"
                                xProd(2) = 1
                        End Select
                    Next
                    For s1 = 0 To 2
                        If xProd(s1) = 0 Then
                            dRowInjection = ds.tblXMLInjection.NewRow
                            dRowInjection.Item("ForeignKey") = dRowFac.Item("PrimaryKey")
                            dRowInjection.Item("InjFluid") = xInjectType(s1)
                            dRowInjection.Item("InjQuantity") = DBNull.Value
                            dRowInjection.Item("InjCumulative") = DBNull.Value
                            ds.tblXMLInjection.AddtblXMLInjectionRow(dRowInjection)
                        End If
                    Next
                Catch ex As Exception
                    Throw New System.Exception("Err in CheckDS -Injection: " & ex.Message)
                End Try
                Try
                    'Insure Attention that at least one row exists for each inventory type
                    Array.Clear(xInv, 0, 6)

                    For Each dRowInventory In dRowFac.GetChildRows("tblXMLFacilitytblXMLInventory")
                        Select Case dRowInventory("InventoryType")
                            Case "Gas_SI"
                                xInv(0) = 1
                            Case "Gas_PR"
                                xInv(1) = 1
                            Case "Oil_SI"
                                xInv(2) = 1
                            Case "Oil_PR"
                                xInv(3) = 1
                            Case "SI"
                                xInv(4) = 1
                            Case "AI"
                                xInv(5) = 1
                        End Select
                    Next
                    ' Fills the six inventory types in xInventoryType order, each with a null
                    ' count.
                    For s1 = 0 To 5
                        If xInv(s1) = 0 Then
                            dRowInventory = ds.tblXMLInventory.NewRow
                            dRowInventory.Item("ForeignKey") = dRowFac.Item("PrimaryKey")
                            dRowInventory.Item("InventoryType") = xInventoryType(s1)
                            dRowInventory.Item("InventoryCount") = DBNull.Value
                            ds.tblXMLInventory.AddtblXMLInventoryRow(dRowInventory)
                        End If
                    Next
                Catch ex As Exception
                    Throw New System.Exception("Err in CheckDS -Inventory: " & ex.Message)
                End Try

                ' Runs after the production placeholders were added, so those new rows also
                ' receive their disposition checks here.
                For Each dRowProduction In dRowFac.GetChildRows("tblXMLFacilitytblXMLProduction")
                    Select Case dRowProduction("ProdType")
                        Case "Oil"
                            Try
                                'Insure Attention that at least oil sold and used
                                Array.Clear(xDisp, 0, 4)

                                ' s1 starts at 1, so a matched row always leaves a nonzero slot.
                                ' "1", "2" and "3" all satisfy slot 1: dispositions Sold and "3"
                                ' add nothing, while a single "2" row causes only a "Sold" row to
                                ' be added.
                                s1 = 1

                                For Each dRowDisposition In dRowProduction.GetChildRows("tblXMLProductiontblXMLDisposition")
                                    Select Case dRowDisposition("DispType")
                                        Case "Sold"
                                            xDisp(0) = s1
                                        Case "1", "2"
                                            xDisp(1) = s1
                                        Case "3"
                                            xDisp(1) = s1
                                    End Select
                                    s1 += 1
                                Next
                                For s1 = 0 To 1
                                    If xDisp(s1) = 0 Then
                                        dRowDisposition = ds.tblXMLDisposition.NewRow
                                        dRowDisposition.Item("ForeignKey") = dRowProduction.Item("PrimaryKey")
                                        dRowDisposition.Item("DispBuyerID") = ""
                                        dRowDisposition.Item("DispType") = xOilDispType(s1)
                                        dRowDisposition.Item("DispQuantity") = DBNull.Value
                                        dRowDisposition.Item("DispBTU") = DBNull.Value
                                        ds.tblXMLDisposition.AddtblXMLDispositionRow(dRowDisposition)
                                    End If
                                Next
                            Catch ex As Exception
                                Throw New System.Exception("Err in CheckDS -Oil Production: " & ex.Message)
                            End Try

                        Case "Water"

                            Try
                                ' Water needs just one disposition of any type; an empty one is
                                ' added only when none exists.
                                If dRowProduction.GetChildRows("tblXMLProductiontblXMLDisposition").Length < 1 Then
                                    dRowDisposition = ds.tblXMLDisposition.NewRow
                                    dRowDisposition.Item("ForeignKey") = dRowProduction.Item("PrimaryKey")
                                    dRowDisposition.Item("DispBuyerID") = ""
                                    dRowDisposition.Item("DispType") = ""
                                    dRowDisposition.Item("DispQuantity") = DBNull.Value
                                    dRowDisposition.Item("DispBTU") = DBNull.Value
                                    ds.tblXMLDisposition.AddtblXMLDispositionRow(dRowDisposition)
                                End If
                            Catch ex As Exception
                                Throw New System.Exception("Err in CheckDS -Water Production: " & ex.Message)
                            End Try
                        Case "Gas"

                            Try
                                'Insure Attention that at least gas sold, used and flared
                                Array.Clear(xDisp, 0, 3)
                                ' Same counting as for oil, with three required types: a gas
                                ' production with only "Used" gets "Sold" and "Flared" rows.
                                s1 = 1
                                For Each dRowDisposition In dRowProduction.GetChildRows("tblXMLProductiontblXMLDisposition")
                                    Select Case dRowDisposition("DispType")
                                        Case "Sold"
                                            xDisp(0) = s1
                                        Case "Used"
                                            xDisp(1) = s1
                                        Case "Flared"
                                            xDisp(2) = s1
                                    End Select

                                    s1 += 1
                                Next
                                For s1 = 0 To 2
                                    If xDisp(s1) = 0 Then
                                        dRowDisposition = ds.tblXMLDisposition.NewRow
                                        dRowDisposition.Item("ForeignKey") = dRowProduction.Item("PrimaryKey")
                                        dRowDisposition.Item("DispBuyerID") = ""
                                        dRowDisposition.Item("DispType") = xGasDispType(s1)
                                        dRowDisposition.Item("DispQuantity") = DBNull.Value
                                        dRowDisposition.Item("DispBTU") = DBNull.Value
                                        ds.tblXMLDisposition.AddtblXMLDispositionRow(dRowDisposition)
                                    End If
                                Next
                            Catch ex As Exception
                                Throw New System.Exception("Err in CheckDS -Gas Production: " & ex.Message)
                            End Try
                    End Select
                Next
            Next

        Catch ex As Exception
            Throw New System.Exception("Err in CheckDS: " & ex.Message)
        End Try


    End Sub
    'Convert Null to Empty, used in the Update Functions
    Public Function CheckNull(ByVal xCol As Object) As String

        ' Only DBNull becomes ""; any other value goes through VB's string conversion.
        If Convert.IsDBNull(xCol) Then
            Return ""
        Else
            Return CType(xCol, String)
        End If
    End Function

    'can Be used to Convert Null w/ a provided default
    Public Shared Function CheckNull(ByVal xCol As Object, ByVal xReturn As Object) As Object

        ' Returns the supplied default only for DBNull; Nothing and all other values are returned
        ' unchanged.
        If xCol Is System.DBNull.Value Then
            Return xReturn
        Else
            Return xCol
        End If
    End Function
#End Region

End Class
