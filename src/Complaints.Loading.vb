' Loads the complaint screen. InitializeImage reads the active image areas. It draws each
' clickable area on ImageMap1 as a polygon, rectangle or ellipse, puts the remaining areas into
' the fgOtherComplaints grid, and then adds a four-row severity legend. Populate reads the
' complaints saved for the current patient, case and visit. With caller 1 it fills one
' fgComplaints column per complaint and gathers shapes and severity colors; with caller 2 it loads
' one complaint into the edit controls. BuildComplaintForDisplay and GetSelectedItems turn a
' complaint's fields and option lists into the text shown in a column. The class-level ArrayLists
' are shared state, and the caller 1 path colors other-complaint rows by matching the ids that
' InitializeImage stored in column 0, so InitializeImage has to fill that grid first.
Imports System.ComponentModel
Imports System.Data.SqlClient

Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swfrmBase

Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

#Region " LoadComplete "

    ' * NOTES: Indicates whether the form should finish loading.
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        ' Clears both flags on dtpOnset and then always returns True, so loading always finishes;
        ' the bnew argument is not read.
        dtpOnset.bInitializing = False
        dtpOnset.bStayFalse = False
        Return True

    End Function

#End Region

    Private Sub InitializeImage()
        Dim sqlString As String = ""
        Dim dr As SqlDataReader
        Dim dPoint() As Point
        Dim AreaPoints As New ArrayList
        Dim separators As Char()
        Dim coords() As String

        ' Coordinates are stored as one comma-separated string per area; the same separator splits
        ' rectangle and ellipse values here and polygon pairs in BuildPoints.
        separators = ",".ToCharArray

        'DATE: 8/10/06
        'REASON: BUILD LIST OF GENERAL COMPLAINT AREAS BASED ON SEX
        If gPMPVersion = True Then
            ' When gPMPVersion is set, areas 1000, 1001 and 1002 are selected first and tagged
            ' with a constant 1 in column 10. The appended select tags every other area with 2,
            ' and UNION ALL joins the two parts without removing duplicate rows.
            sqlString = "select image_areas_id, description, coordinates, selected_color, tooltip_text, shape, location_options, default_location,body_side,1 from image_areas where image_id = 1 and (status is null or status = 'Active') and image_areas_id in (1000,1001,1002) union all "
        End If

        'OTHER COMPLAINT AREA GO BELOW
        sqlString = sqlString + " select image_areas_id, description, coordinates, selected_color, tooltip_text, shape, location_options, default_location,body_side,2 from image_areas where image_id = 1 and (status is null or status = 'Active') and image_areas_id not in (1000,1001,1002)"

        'SORT BY CORRECT COLUMN, DEPENDING ON WHETHER WE ARE SORTING AGAIN
        If gSortCustomComplaints = True Then
            ' Ordering by column 10 and then the description puts the tag-1 areas ahead of the
            ' tag-2 areas, alphabetized within each group; without gSortCustomComplaints no ORDER
            ' BY is added.
            sqlString = sqlString + " order by 10,2"
        End If

        ' This reader holds gDBConnection1 until it is closed after the loop, before the legend is
        ' built.
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlString)

        'ITERATE THROUGH EACH IMAGE AREA
        Do While dr.Read
            'IF IMAGE AREA IS TYPE A COMPLAINT AREA
            'CREATE ANY POLY SHAPES
            'BUILD X,Y POINT ARRAY

            'DATE: 8/10/06
            'REASON: FILTER SO THAT GENERAL AREAS DONT GET PICKED UP
            If dr.GetInt32(0) > 0 And _
            dr.GetInt32(0) <> 1000 And _
            dr.GetInt32(0) <> 1001 And _
            dr.GetInt32(0) <> 1002 Then

                ' A Poly area's coordinate string becomes a Point array through BuildPoints; any
                ' other shape keeps the split strings for the rectangle or ellipse call further
                ' down. The same shape test is repeated below, so each row uses exactly the array
                ' its own branch filled.
                If sNullToEmpty(dr.Item(5)) = "Poly" Then
                    AreaPoints = BuildPoints(dr.GetString(2))
                    ' ReDim sizes the array to the point count so CopyTo fills it exactly;
                    ' "10,20,30,40,50,60" gives three points and dPoint(0 To 2).
                    ReDim dPoint(AreaPoints.Count - 1)
                    AreaPoints.CopyTo(dPoint)
                Else
                    ' A Rect row needs at least four values and any other non-Poly row at least
                    ' three, because the Add calls below read coords(0) to coords(3) or coords(0)
                    ' to coords(2).
                    coords = dr.GetString(2).Split(separators)
                End If

                'MAKE A LISTING OF ALL COMPLAINT AREAS'IDS FOR KEEPS
                ImageAreaId.Add(dr.GetInt32(0))
                'MAKE A LISTING OF EACH COMPLAINTS' SELECTED COLOR
                ImageSelectedColor.Add(dr.GetInt32(3))
                'MAKE A LISTING OF ALL COMPLAINT AREA DESCRIPTIONS FOR KEEPS
                ImageAreaDescription.Add(dr.GetString(1))
                'MAKE A LISTING OF ALL COMPLAINT AREA LOCATIONS FOR KEEPS

                'DATE: 10/8/07
                'REASON: TRAP FOR NULL VALUES
                ImageAreaLocations.Add(sNullToEmpty(dr.Item(6)))
                ' Each drawn area appends exactly one entry to every Image* list and to
                ' ImageLocations, so one index refers to the same area in all of them; null
                ' locations and body sides are stored as empty strings.
                ImageAreaDefaultLocation.Add(sNullToEmpty(dr.Item(7)))
                ImageAreaBodySide.Add(sNullToEmpty(dr.Item(8)))
                'MAKE A LISTING OF ALL COMPLAINT AREA SHAPES FOR KEEPS
                ImageShape.Add(sNullToEmpty(dr.Item(4)))
                'ADD A RECTANGLE SHAPE TO THE IMAGE AND 
                'KEEP A REFERNCE TO IT

                'DATE: 10/8/07
                'REASON: TRAP FOR NULL VALUES
                If sNullToEmpty(dr.Item(5)) = "Poly" Then
                    ' The tooltip_text column is the first argument of every Add call, and the
                    ' shape object each call returns is kept in ImageLocations at the same index
                    ' as the area's id.
                    ImageLocations.Add(ImageMap1.AddPolygon(dr.GetString(4), dPoint))
                ElseIf sNullToEmpty(dr.Item(5)) = "Rect" Then
                    ImageLocations.Add(ImageMap1.AddRectangle(dr.GetString(4), _
                    coords(0), coords(1), coords(2), coords(3)))
                Else
                    ' Any shape value other than Poly or Rect, including an empty one, is drawn as
                    ' an ellipse from the first three coordinates.
                    ImageLocations.Add(ImageMap1.AddElipse(dr.GetString(4), _
                    coords(0), coords(1), coords(2)))
                End If
            Else
                ' Ids at or below zero and ids 1000 to 1002 are listed as rows in
                ' fgOtherComplaints instead, with the id in column 0 and the description in column
                ' 1; Populate later finds these rows by the column 0 value.
                Dim row As C1.Win.C1FlexGrid.Row
                row = fgOtherComplaints.Rows.Add
                row.Height = 35
                fgOtherComplaints.Item(row.Index, 0) = dr.GetInt32(0)
                fgOtherComplaints.Item(row.Index, 1) = dr.GetString(1)
            End If

        Loop
        dr.Close()

        Dim rngL As C1.Win.C1FlexGrid.CellRange

        'DATE: 2/7/08
        'REASON: ADD LEGEND
        Dim rowL As C1.Win.C1FlexGrid.Row
        ' The legend rows pair each color with the severity that Populate maps to it:
        ' CornflowerBlue when nothing matches, then gCheckedColor1, gCheckedColor2 and
        ' gCheckedColor3 for Mild, Moderate and Severe. Rows.Add appends, so each call of
        ' InitializeImage adds another set of legend and other-complaint rows.
        rowL = fgLegend.Rows.Add
        rowL.Height = 25

        'UNKNOWN SEVERITY
        rngL = fgLegend.GetCellRange(rowL.Index, 0)
        ' StyleNew gives the swatch cell its own style, so the back color applies only to column 0
        ' of this row.
        rngL.StyleNew.BackColor = Color.CornflowerBlue
        fgLegend.Item(rowL.Index, 1) = "Unknown Severity"

        'MILD SEVERITY
        rowL = fgLegend.Rows.Add
        rowL.Height = 25
        rngL = fgLegend.GetCellRange(rowL.Index, 0)
        rngL.StyleNew.BackColor = gCheckedColor1
        fgLegend.Item(rowL.Index, 1) = "Mild"

        'MODERATE SEVERITY
        rowL = fgLegend.Rows.Add
        rowL.Height = 25
        rngL = fgLegend.GetCellRange(rowL.Index, 0)
        rngL.StyleNew.BackColor = gCheckedColor2
        fgLegend.Item(rowL.Index, 1) = "Moderate"

        'SEVERE SEVERITY
        rowL = fgLegend.Rows.Add
        rowL.Height = 25
        rngL = fgLegend.GetCellRange(rowL.Index, 0)
        rngL.StyleNew.BackColor = gCheckedColor3
        fgLegend.Item(rowL.Index, 1) = "Severe"

    End Sub
    ''' <summary>
    ''' Reads the comma-separated values two at a time as x,y pairs, in order, and returns them as
    ''' Points; "5,7,9,11" yields (5,7) and (9,11). The string pieces are converted to Integer when
    ''' the Point is constructed. The input must hold an even number of numeric values, because
    ''' every pass reads coords(currentPoint + 1).
    ''' </summary>
    Private Function BuildPoints(ByVal Coordinates As String) As ArrayList
        Dim AreaPoints As New ArrayList
        Dim currentPoint As Integer

        Dim separators As Char()
        Dim coords() As String
        separators = ",".ToCharArray

        coords = Coordinates.Split(separators)
        ' currentPoint starts at zero, and advancing by two keeps it on the x value of each pair.
        Do Until currentPoint >= coords.Length
            Dim dPoints As Point
            dPoints = New Point(coords(currentPoint), coords(currentPoint + 1))
            AreaPoints.Add(dPoints)
            currentPoint = currentPoint + 2
        Loop
        Return AreaPoints
    End Function

    ''' <summary>
    ''' Caller 1 resets the complaint grid and selection lists and lays out every complaint of the
    ''' visit, one column each, in sequence order. Caller 2 narrows the query to _ComplaintId and
    ''' fills the edit controls for that one complaint.
    ''' </summary>
    Private Sub Populate(ByVal caller As Integer)
        Dim I As Integer
        Dim sqlString As String
        Dim dr As SqlDataReader
        Dim drInner As SqlDataReader
        Dim ImageAreasId As String
        Dim ComplaintId As String
        Dim dtOnset As Date
        Dim sLocation As String
        Dim sSeverity As String
        Dim sPainlevel As String
        Dim sComments As String
        Dim SequenceNo As String
        Dim optionType As String
        Dim rowComplaints As C1.Win.C1FlexGrid.Row
        Dim cr As C1.Win.C1FlexGrid.CellRange

        Dim sOnsetAtAccident As String
        Dim sOnsetAfterAccident As String
        Dim sPainType As String
        Dim sFrequency As String
        Dim sIsComplaintNew As String
        Dim sBodySide As String

        ' Only the caller 1 path resets state; caller 2 leaves the grid columns and Selected lists
        ' as they were.
        If caller = 1 Then
            'RESET COLUMN HEADERS
            fgComplaints.Rows(0).Clear(C1.Win.C1FlexGrid.ClearFlags.All)

            'RESET COMPLAINT DATA
            fgComplaints.Rows(1).Clear(C1.Win.C1FlexGrid.ClearFlags.All)

            'RESET COMPLAINT GRID VIEW
            fgComplaints.Styles("Fixed").Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None
            fgComplaints.Styles("Normal").Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None

            'SET DATA ROW HEIGHT ( A LITTLE TALLER THAN COLUMN HEADER ROW )
            fgComplaints.Rows(1).Height = 95

            'RESET COMPLAINT GRID COLUMN VISIBILITY
            HideColumns()
            ' _VisibleColumns goes back to zero together with HideColumns and is then incremented
            ' once for each complaint column shown below.
            _VisibleColumns = 0

            'SELECTED COMPLAINTS COORDINATES, SHAPES, COLORS
            SelectedCoordinatePoints.Clear()
            ' The Selected lists are filled together below, one entry per complaint on a drawn
            ' area, so their indexes stay aligned and must be cleared together.
            SelectedCoordinateShapes.Clear()
            SelectedCoordinateColor.Clear()

            'LIST OF SELECTED COMPLAINTS, KEEP TRACK OF WHAT ARE SELECTED
            'BY ID ONLY
            SelectedComplaintId.Clear()
        End If

        'LOAD A GRID WITH DETAILED COMPLAINT INFORMATION
        sqlString = "select a.image_areas_id, complaint_id, onset,location,severity,pain_level,a.overall_comments, b.description, pallative_comments,provocative_comments,quality_comments,radiating_comments,site_comments,timing_comments,side_effects_comments,specifics_comments, a.sequence_no, onset_comments, b.coordinates, b.shape, pain_type, frequency, new_condition, a.body_side, onset_at_accident, onset_after_accident from patient_complaints a, image_areas b where a.patient_id = " + _patientId.ToString + " and case_id = " + _caseId.ToString + " and visit_id = " + _visitId.ToString + " and a.image_areas_id = b.image_areas_id "
        ' The patient, case, visit and complaint ids are concatenated directly into the SQL text.
        If caller = 2 Then sqlString = sqlString & " and complaint_id = " & _ComplaintId.ToString

        'NOTE: # 1 CALLER IS THE PERFORM LINK
        '      # 2 CALLER IS WHEN A USER CLICKS ON A COMPLAINT BAR
        If caller = 1 Then sqlString = sqlString & " order by a.sequence_no"


        ' The detail query inside the loop runs on gDBConnection2 while this reader is still open
        ' on gDBConnection1.
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlString)

        'ITERATE THROUGH COMPLAINTS
        Do While dr.Read
            ' The detail lists are shared fields that are refilled for every complaint, so
            ' clearing them at the top of each row keeps one complaint's options out of the next
            ' column or the edit screen.
            PallativeDetail.Clear()
            ProvocativeDetail.Clear()
            SpecificsDetail.Clear()
            QualityDetail.Clear()
            RadiatingDetail.Clear()
            TimingDetail.Clear()
            SiteDetail.Clear()
            SideEffectsDetail.Clear()

            'CLEAR COMPONENT DETAIL ID ARRAYLISTS
            PallativeDetailId.Clear()
            ProvocativeDetailId.Clear()
            SpecificsDetailId.Clear()
            QualityDetailId.Clear()
            RadiatingDetailId.Clear()
            TimingDetailId.Clear()
            SiteDetailId.Clear()
            SideEffectsDetailId.Clear()


            ' Null values are turned into empty defaults; BuildComplaintForDisplay later treats
            ' the 1/1/0001 and 1/1/1800 short dates as no onset.
            dtOnset = dtNullToEmpty(dr(2))
            sLocation = sNullToEmpty(dr(3))
            sSeverity = sNullToEmpty(dr(4))
            sPainlevel = sNullToEmpty(dr(5))
            sComments = sNullToEmpty(dr(6))

            ' These three values are kept as strings and are joined into the column UserData
            ' below.
            ComplaintId = dr(1).ToString
            SequenceNo = dr(16).ToString
            ImageAreasId = dr(0).ToString

            sPainType = sNullToEmpty(dr(20))
            sFrequency = sNullToEmpty(dr(21))
            sIsComplaintNew = sNullToEmpty(dr(22))
            sBodySide = sNullToEmpty(dr(23))
            sOnsetAtAccident = sNullToEmpty(dr(24))
            sOnsetAfterAccident = sNullToEmpty(dr(25))

            'GET COMPONET DETAIL FOR EACH COMPLAINT
            sqlString = "select c.description, d.option_type, d.description, b.sequence_no, a.option_type_id "
            sqlString = sqlString & " from patient_complaints_detail a, image_areas_options_types b, image_areas_options c, image_option_types d "
            sqlString = sqlString & " where a.complaint_id = " & ComplaintId & " and a.option_id = b.option_id and a.option_type_id = b.option_type_id and b.option_id = c.option_id and b.option_type_id = d.option_type_id "
            ' The option rows are sorted by option description and then by sequence_no, which
            ' fixes the order items appear in each list.
            sqlString = sqlString & "order by 1,4"
            drInner = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sqlString)
            Do While drInner.Read
                ' The trimmed type name selects one pair of lists. The text and id lists for a
                ' type always grow together, and a type that matches none of the eight names is
                ' read but dropped.
                optionType = drInner.GetString(1).Trim

                'LOAD INDIVIDUAL ARRAYS THAT WILL BE USED FOR ALL INTERFACES
                '*NOTE: THESE ARRAYS NEED TO BE EXPLICITLY CLEARED
                '       BEFORE LOADING
                If optionType = "Pallative" Then
                    PallativeDetail.Add(drInner.GetString(2))
                    PallativeDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Provocative" Then
                    ProvocativeDetail.Add(drInner.GetString(2))
                    ProvocativeDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Quality" Then
                    QualityDetail.Add(drInner.GetString(2))
                    QualityDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Radiating" Then
                    RadiatingDetail.Add(drInner.GetString(2))
                    RadiatingDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Site" Then
                    SiteDetail.Add(drInner.GetString(2))
                    SiteDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Timing" Then
                    TimingDetail.Add(drInner.GetString(2))
                    TimingDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Side Effects" Then
                    SideEffectsDetail.Add(drInner.GetString(2))
                    SideEffectsDetailId.Add(drInner.GetInt32(4))
                ElseIf optionType = "Specifics" Then
                    SpecificsDetail.Add(drInner.GetString(2))
                    SpecificsDetailId.Add(drInner.GetInt32(4))
                End If

            Loop
            ' The inner reader is closed before the next outer row starts another detail query on
            ' gDBConnection2.
            drInner.Close()

            'SHOW MULTIPLE COMPLAINTS AND BUILD COORDINATES, SHAPES, COLORS 
            'FOR IMAGE MAP
            If caller = 1 Then
                'RESET AND SHOW VISIBLE COLUMNS
                fgComplaints.Cols(I).Visible = True
                _VisibleColumns = _VisibleColumns + 1

                'CAPTIONS BUT DATA
                fgComplaints.Cols(I).Caption = (I + 1).ToString & ". " & dr.GetString(7)

                'APPLY DATA TO GRID COLUMN
                fgComplaints.Item(1, I) = BuildComplaintForDisplay(dtOnset.ToShortDateString, sOnsetAtAccident, sOnsetAfterAccident, sLocation, sSeverity, sPainlevel, sFrequency, sComments, _
                 PallativeDetail, ProvocativeDetail, QualityDetail, RadiatingDetail, SiteDetail, TimingDetail, SideEffectsDetail, SpecificsDetail)

                'StoreComplaint IN USERDATA
                fgComplaints.Cols(I).UserData = ComplaintId & "," & SequenceNo & "," & ImageAreasId

                'AUTOSIZE COLUMNS HEADED FOR A DATA DUMP ( ALREADY SIZED TO WIDEST CAPTION )
                fgComplaints.AutoSizeCols(0, I, 0, I, 5, 0)

                'MAKE A LISTING OF ALL THE SELECTED COMPLAINTS BOTH BY ID ONLY
                If CInt(ImageAreasId) > 0 And CInt(ImageAreasId) <> 1000 And CInt(ImageAreasId) <> 1001 And CInt(ImageAreasId) <> 1002 Then
                    ' This is the same id filter InitializeImage uses, so only complaints on drawn
                    ' areas are added to the aligned Selected lists of ids, coordinate strings,
                    ' shapes and colors.
                    SelectedComplaintId.Add(ComplaintId)

                    'KEEP LISTING OF COORDINATES AND SHAPE FOR EACH SELECTED COMPLAINT
                    SelectedCoordinatePoints.Add(dr.GetString(18))
                    SelectedCoordinateShapes.Add(dr.GetString(19))

                    'BUILD THE PROPERE HIGHLIGHT BASED ON THE COMPLAINT SEVERITY
                    If sSeverity = "Mild" Or sPainlevel = "0" Or sPainlevel = "1" Or sPainlevel = "2" Or sPainlevel = "3" Then
                        ' The first matching branch wins, and either the severity word or the pain
                        ' level can trigger it. Severity "Severe" with pain level "2" therefore
                        ' gets gCheckedColor1, because the Mild test comes first. When nothing
                        ' matches, for example when both values are empty, the color is
                        ' CornflowerBlue, the Unknown Severity legend color.
                        SelectedCoordinateColor.Add(gCheckedColor1)
                    ElseIf sSeverity = "Moderate" Or sSeverity = "Mild to Moderate" Or sPainlevel = "4" Or sPainlevel = "5" Or sPainlevel = "6" Or sPainlevel = "7" Then
                        SelectedCoordinateColor.Add(gCheckedColor2)
                    ElseIf sSeverity = "Severe" Or sSeverity = "Moderate to Severe" Or sPainlevel = "8" Or sPainlevel = "9" Or sPainlevel = "10" Then
                        SelectedCoordinateColor.Add(gCheckedColor3)
                    Else
                        SelectedCoordinateColor.Add(Color.CornflowerBlue)
                    End If
                Else
                    'INACTIVE IMAGE AREAS LIKE ARM, LEFT HEEL ETC.
                    For Each rowComplaints In fgOtherComplaints.Rows

                        'SELECT OTHER COMPLAINT IF APPLICABLE
                        rowComplaints.Selected = False
                        ' Every row is deselected, and only the row whose column 0 id equals this
                        ' complaint's area is recolored. Colors already set on other rows are
                        ' kept, and cr covers the description cell in column 1.
                        cr = fgOtherComplaints.GetCellRange(rowComplaints.Index, 1)
                        ' Column 0 holds the image_areas_id stored by InitializeImage, and
                        ' ImageAreasId holds the same column from this query.
                        If fgOtherComplaints.Item(rowComplaints.Index, 0) = CInt(ImageAreasId) Then
                            ' The tests run in the same order as the image-area colors above, so a
                            ' complaint gets the same color in both views.
                            If sSeverity = "Mild" Or sPainlevel = "0" Or sPainlevel = "1" Or sPainlevel = "2" Or sPainlevel = "3" Then
                                cr.StyleNew.BackColor = gCheckedColor1
                            ElseIf sSeverity = "Moderate" Or sSeverity = "Mild to Moderate" Or sPainlevel = "4" Or sPainlevel = "5" Or sPainlevel = "6" Or sPainlevel = "7" Then
                                cr.StyleNew.BackColor = gCheckedColor2
                            ElseIf sSeverity = "Severe" Or sSeverity = "Moderate to Severe" Or sPainlevel = "8" Or sPainlevel = "9" Or sPainlevel = "10" Then
                                cr.StyleNew.BackColor = gCheckedColor3
                            Else
                                cr.StyleNew.BackColor = Color.CornflowerBlue
                            End If
                        End If

                    Next
                End If

            Else
                'MULTIPLE COMPLAINTS VIEW SELECTED
                'SHOW FOCUS COMPLAINT AND BUILD EDIT INTERFACE
                lblAreaClicked.Text = dr.GetString(7)

                'LOAD EDIT SCREEN WITH ALL APPROPRIATE DATA
                LoadEditScreen(dtOnset.ToShortDateString, sLocation, sSeverity, sPainlevel, sFrequency, sIsComplaintNew, sBodySide, _
                sOnsetAtAccident, sOnsetAfterAccident, sComments, PallativeDetail, ProvocativeDetail, QualityDetail, _
                RadiatingDetail, SiteDetail, TimingDetail, SideEffectsDetail, SpecificsDetail)

                ' Each comment box reads its column by position in the outer select list, for
                ' example 17 for onset_comments and 20 for pain_type. These indexes and the
                ' query's column order must change together.
                txtOverallComments.Text = sNullToEmpty(dr(6))
                txtOnsetComments.Text = sNullToEmpty(dr(17))
                txtPallativeComments.Text = sNullToEmpty(dr(8))
                txtProvocativeComments.Text = sNullToEmpty(dr(9))
                txtQualityComments.Text = sNullToEmpty(dr(10))
                txtRadiatingComments.Text = sNullToEmpty(dr(11))
                txtSideEffectsComments2.Text = sNullToEmpty(dr(14))
                txtSpecificsComments.Text = sNullToEmpty(dr(15))
                txtTimingComments.Text = sNullToEmpty(dr(13))
                cmbPainType.Text = sNullToEmpty(dr(20))

                'MAKE SURE EXPANDABLE DETAIL CONTROL GETS BUILT CORRECTLY
                If txtSpecificsComments.Text <> "" Then xpSpecifics.Visible = True

            End If
            I = I + 1
        Loop
        ' Closing the outer reader frees gDBConnection1 for the next query.
        dr.Close()

    End Sub

    ''' <summary>
    ''' Builds the column text line by line and skips empty fields. Each line starts with vbNewLine,
    ''' so the text begins with a line break. The onset line uses the onset date unless it is empty
    ''' or a 1/1/0001 or 1/1/1800 form, then falls back to the at-accident text and then to the
    ''' after-accident text. For example, onset "1/1/0001" with OnsetAtAccident "" and
    ''' OnsetAfterAccident "2 days" prints "Onset: 2 days".
    ''' </summary>
    Private Function BuildComplaintForDisplay(ByVal onset As String, ByVal OnsetAtAccident As String, ByVal OnsetAfterAccident As String, ByVal location As String, ByVal severity As String, ByVal painlevel As String, ByVal frequency As String, ByVal overallComments As String, ByVal PallativeDetail As ArrayList, ByVal ProvocativeDetail As ArrayList, ByVal QualityDetail As ArrayList, ByVal RadiatingDetail As ArrayList, ByVal SiteDetail As ArrayList, ByVal TimingDetail As ArrayList, ByVal SideEffectsDetail As ArrayList, ByVal SpecificsDetail As ArrayList) As String
        ' ComplaintString starts as Nothing, which string concatenation treats as empty; if every
        ' field is empty the function returns Nothing.
        Dim ComplaintString As String

        'BUILD A DESCRIPTION OF THE COMPLAINT
        Dim dateOnset As String = ""
        ' The placeholder dates are compared as text, so they are recognized only when the
        ' short-date format produces one of these exact forms.
        If onset <> "" And onset <> "1/1/0001" And onset <> "01/01/0001" And onset <> "1/1/1800" And onset <> "01/01/1800" Then
            dateOnset = onset
        ElseIf OnsetAtAccident <> "" Then
            dateOnset = OnsetAtAccident
        ElseIf OnsetAfterAccident <> "" Then
            dateOnset = OnsetAfterAccident
        End If

        ' Specifics comes first and gets a trailing line break, which leaves a blank line between
        ' it and the remaining fields.
        If SpecificsDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Specifics: " & GetSelectedItems(SpecificsDetail) & vbNewLine
        If dateOnset <> "" Then ComplaintString = ComplaintString + vbNewLine & "Onset: " & dateOnset
        If location <> "" Then ComplaintString = ComplaintString + vbNewLine & "Location: " & location
        If severity <> "" Then ComplaintString = ComplaintString + vbNewLine & "Severity: " & severity
        If painlevel <> "" Then ComplaintString = ComplaintString + vbNewLine & "Pain Level: " & painlevel
        If frequency <> "" Then ComplaintString = ComplaintString + vbNewLine & "Frequency: " & frequency
        If overallComments <> "" Then ComplaintString = ComplaintString + vbNewLine & "Comments: " & overallComments

        ' The option lines follow in a fixed order after the scalar fields, each joined by
        ' GetSelectedItems.
        If PallativeDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Better When: " & GetSelectedItems(PallativeDetail)
        If ProvocativeDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Worse When: " & GetSelectedItems(ProvocativeDetail)
        If QualityDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Quality: " & GetSelectedItems(QualityDetail)
        If RadiatingDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Radiating: " & GetSelectedItems(RadiatingDetail)
        If TimingDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Timing: " & GetSelectedItems(TimingDetail)
        If SideEffectsDetail.Count > 0 Then ComplaintString = ComplaintString + vbNewLine & "Side Effects: " & GetSelectedItems(SideEffectsDetail)

        Return ComplaintString

    End Function

    ''' <summary>
    ''' Joins the list's items with ", " in list order, so {"Rest", "Ice"} gives "Rest, Ice". An
    ''' empty list returns Nothing, but every caller here checks Count &gt; 0 first.
    ''' </summary>
    Private Function GetSelectedItems(ByVal alist As ArrayList) As String
        Dim selectedItems As String

        For i As Integer = 0 To alist.Count - 1
            If i = 0 Then
                selectedItems = alist.Item(i)
            Else
                selectedItems = selectedItems + ", " + alist.Item(i)
            End If
        Next i

        Return selectedItems
    End Function

End Class
