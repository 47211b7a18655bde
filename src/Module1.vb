''' <summary>
''' Global state shared by every form. Values set on one screen stay in place for all the others
''' until overwritten.
''' </summary>
Module Module1

    'DEF variables to hold the user Settings
    Public ClubName As String
    Public ActivationKey As String
    Public TopigeonManagerKey As String
    Public SelectedUI As String
    Public PW As String
    Public PWverified As Boolean
    ''' <summary>
    ''' Passed unchanged as com_port to each clock DLL call below.
    ''' </summary>
    Public ComPort As Integer
    ''' <summary>
    ''' The software starts locked until code sets this to True.
    ''' </summary>
    Public SWunlocked As Boolean = False
    'DEF Variables to hold racenames for reports
    Public DisplayType As String
    Public DisplayOrg As String
    Public DisplayRace As String
    Public DisplayRace2 As String
    'DEF Variables for the racedetails
    Public Day1CloseTime As DateTime
    Public Day2OpenTime As DateTime
    Public Day2CloseTime As DateTime
    Public Day3OpenTime As DateTime
    Public DonkerUre As DateTime
    Public DarkHours As DateTime
    Public Day1DarkHours As DateTime
    Public Day2DarkHours As DateTime
    Public Day3DarkHours As DateTime
    Public RaceDay As Integer

    Public KlokDagTyd As DateTime

    Public DarkHoursLocationLat As Decimal
    Public DarkHoursLocationLong As Decimal
    Public MinutesAfterSunset As Integer
    Public MinutesBeforeSunrise As Integer
    Public UTCadjustment As Double

    'Definition of Strings to hold Poolnumbers
    Public Pools1 As String
    Public Pools2 As String
    Public Pools3 As String
    Public Pools4 As String
    Public Pools5 As String

    'Definition of variables to hold Transponderdata when Read from TopCommand
    Public LiveData As String
    Public TpLiveData As String
    Public ClockedStr As String 'Declared as global because frmFalcon requires it

    'Dim a few object so they can be invoked from all forms
    Public fAdmin As New Admin
    Public fRaceEvaluation As New RaceEvaluation
    Public fUnionInfo As New UnionInfo
    ''' <summary>
    ''' Each report object is created once, when the module is first used, and every screen reuses
    ''' that same instance. Parameters or data sources one screen sets on a report are still there
    ''' when the next screen opens it.
    ''' </summary>
    Public RaceResultsRprt As New RaceResultsReport
    Public RaceResultsRprtLandscape As New RaceResultsReportLandscape
    Public ClubRaceResultRprt As New ClubRaceResultsReport
    Public ClubRaceResultsRprtLandscape As New ClubRaceResultsReportLandscape
    Public ChecklistRprt As New ChecklistReport
    Public SchemesRprt As New SchemesReport
    Public OverallSchemeRprt As New OverallSchemeReport
    Public MemberRegisterRprt As New MemberRegister
    Public MemberRegisterAllRprt As New MemberRegisterAll
    Public MemberNumbersRprt As New MemberNumbersReport
    Public PortraitSchemesRprt As New PortraitSchemesReport
    Public BirdsLogRprt As New BirdsLogReport
    Public PortraitBirdsLogRprt As New PortraitBirdsLogReport
    Public BirdsOverallLogRprt As New BirdsOverallLogReport
    Public DistancesRprt As New DistancesReport
    Public MembersWithoutCoordinatesRprt As New MembersWithoutCoordinates
    Public UnionMemberListRprt As New UnionMemberListReport
    Public WedvlugPrestasiesRprt As New WedvlugPrestasies
    Public BirdsFlownInMultipleLoftsRprt As New BirdsFlownInMultipleLofts

    'definitions of strings to hold Checklists exported by TopCommand (only 8.xx)
    Public TopigeonArray() As String

    ' This variable is a Club specific boolean that will indicate if we are going to 
    '   see / use the board lofts in each branch of a Club
    Public NoBoardLofts As Boolean

    Public CurrentUnikonFancier As Integer

    ''' <summary>
    ''' Starts as an empty list, not Nothing, so it can be added to and counted before anything is
    ''' loaded.
    ''' </summary>
    Public ClubsNotSubscribed As List(Of String) = New List(Of String)

    ''' <summary>
    ''' Every call returns its status through error_code by reference. Error_msg turns that status
    ''' into a message.
    ''' </summary>
    Public Declare Sub set_active_fancier Lib "benzing_com.dll" (ByVal com_port As Integer, _
        ByVal fancier As Integer, ByRef error_code As Integer)

    ''' <summary>
    ''' In a Declare, a ByVal String is passed to the DLL as a pointer to an ANSI buffer. Callers
    ''' should pass a string at least max_data characters long to receive data. rec_data then holds
    ''' the count the DLL reports.
    ''' </summary>
    Public Declare Sub get_system_data Lib "benzing_com.dll" (ByVal com_port As Integer, _
        ByVal start_data As Integer, ByVal system_data As String, ByVal max_data As Integer, _
        ByRef rec_data As Integer, ByRef error_code As Integer)

    ' 0 - En.Nr.              (10 Digits)
    ' 1 - Punt                (4 Digits)
    ' 2 - Eienaar Achternaam  (20 Digits)
    ' 3 - Hok                 (3 Digits)
    ' 4 - Duif                (3 Digits)
    ' 5 - Kol                 (2 Digits)
    ' 6 - Ring                (3 Digits)
    Public Declare Sub get_evaluation_task Lib "benzing_com.dll" (ByVal com_port As Integer, _
        ByVal start_data As Integer, ByVal eval_data As String, ByVal max_data As Integer, _
        ByRef rec_data As Integer, ByRef error_code As Integer)

    ' 0 - Op / Onder
    ' 1 - En.Nr             (10 Digits)
    ' 2 - Posisie + Punt   1(2Dig).1234
    ' 3 - Ring Chip Id     (3Dig.0123456789)
    ' 4 - Ring             (xxx
    ' 5 - TP Data          (Flag Hit/Select verskyn volgens)
    '              A hit = RB, 257 = LB,  SELECT OVERALS
    ' 6 - Tyd Van           06.04.2007  12:56
    ' 7 - Tyd Tot           06.04.2007  12:56
    ' 8 - Afstand           40.23 km
    ' 9 - Snelheid          1.234,5 m/m
    Public Declare Sub get_evaluation_data Lib "benzing_com.dll" (ByVal com_port As Integer, _
        ByVal start_data As Integer, ByVal eval_data As String, ByVal max_data As Integer, _
        ByRef rec_data As Integer, ByRef error_code As Integer)

    ''' <summary>
    ''' Each code is tested on its own rather than through ElseIf. The codes are distinct, so at
    ''' most one message appears. Any code not listed here, including zero, shows nothing.
    ''' </summary>
    Sub Error_msg(ByVal code As Long)
        If code = 32 Then MsgBox("General comunication Error!" + vbNewLine + _
                "Please check Conection!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        If code = 48 Then MsgBox("General Read Error!" + vbNewLine + _
                "Please check Conection!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        If code = 49 Then MsgBox("No Transponder Found!" + vbNewLine + _
                "Please Hold Ring Over Antenna!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        If code = 50 Then MsgBox("Transponder Unknown!" + vbNewLine + _
                "Transponder Unknown!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")

        If code = 96 Then MsgBox("Memory full, cannot load more pigeons!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Error")
        If code = 97 Then MsgBox("Pigeon already registered (same pigeon data)!", MsgBoxStyle.OkOnly, "error")
        If code = 98 Then MsgBox("Ring is not new!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        ' Marks the normal end of a transfer, so it uses an Information box, not an error box.
        If code = 99 Then MsgBox("No More Data. All Data transfered!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Information")
        If code = 100 Then MsgBox("Pigeon dose not exist!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Information")
        If code = 101 Then MsgBox("Race active!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        If code = 102 Then MsgBox("Antenna Error!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        If code = 103 Then MsgBox("No Ring found!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        If code = 104 Then MsgBox("Pigeon already registered (same ring ID)!", MsgBoxStyle.OkOnly, "error")
        If code = 105 Then MsgBox("Memory Empty!", MsgBoxStyle.OkOnly, "error")

        If code = 112 Then MsgBox("Wrong Backup Data!", MsgBoxStyle.OkOnly, "error")
        If code = 113 Then MsgBox("Wrong Data!", MsgBoxStyle.OkOnly, "error")
        If code = 114 Then MsgBox("No Multiple Fancier Device!", MsgBoxStyle.OkOnly, "error")
        ' Shows the same text as code 103, so the user cannot tell these two codes apart.
        If code = 148 Then MsgBox("No Ring found!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")

        If code = 149 Then MsgBox(" Comport not available" + vbNewLine + _
                "Please check the conection", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")

        If code = 151 Then MsgBox("No, Answer from Top!" + vbNewLine + _
                "Plese Check conection", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        If code = 153 Then MsgBox("Timeout!" & vbNewLine & _
               "Please check conection", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")

        ' Codes 191 to 200 come from the app's own input checks, not from the clock. Their boxes
        ' are ApplicationModal or OkOnly.
        If code = 199 Then MsgBox("Please choose another Pigeon Number. This Number is already in Use!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 200 Then MsgBox("Please choose a country from the ComboBox!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 198 Then MsgBox("You have made a wrong input!" + vbNewLine + _
                 "Please Cotrol the entered Color!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 197 Then MsgBox("In This country just numbers are allowed as Clubnumber!" + vbNewLine + _
                 "Please enter another Clubnumber!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 196 Then MsgBox("In This country just letters are allowed as Clubnumber!" + vbNewLine + _
                 "Please enter another Clubnumber!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 195 Then MsgBox("In the Year-Box just numbers are allowed!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 194 Then MsgBox("You must write 2 numbers in the year box!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 193 Then MsgBox("You must write somthing in the pigeon-number box!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Exclamation, "Error")
        If code = 192 Then MsgBox("The Pigeon_List Box is empty. You have to Enter something before you can edit/delete a pigeon", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        If code = 191 Then MsgBox("You must write letters in the pigeon-number box", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
    End Sub

    ''' <summary>
    ''' Loads the union's settings that the screens read from the one UnionInfo row.
    ''' </summary>
    Public Sub LoadUnionInfo(ByVal Union As DataSet1.UnionInfoRow)
        PW = Union.UnionAbrev.ToLower & (Now.Day + Now.Month + Now.Year)
        Pools1 = Union.Pool1
        Pools2 = Union.Pool2
        Pools3 = Union.Pool3
        Pools4 = Union.Pool4
        Pools5 = Union.Pool5
        DarkHoursLocationLat = Union.DarkHoursLat
        DarkHoursLocationLong = Union.DarkHoursLong
        MinutesAfterSunset = Union.MinAfterSunset
        MinutesBeforeSunrise = Union.MinBeforeSunrise
        UTCadjustment = Union.UTCtime
    End Sub

    ''' <summary>
    ''' The distance in metres from a loft to a race point over the earth's surface (great circle).
    ''' Co-ordinates are decimal degrees, minus for south and west.
    ''' </summary>
    Public Function RaceDistance(ByVal LoftLat As Decimal, ByVal LoftLong As Decimal, ByVal PointLat As Decimal, ByVal PointLong As Decimal) As Integer
        Dim Lat1 As Double = LoftLat * Math.PI / 180
        Dim Lat2 As Double = PointLat * Math.PI / 180
        Dim dLat As Double = Lat2 - Lat1
        Dim dLong As Double = (PointLong - LoftLong) * Math.PI / 180
        Dim a As Double = Math.Sin(dLat / 2) ^ 2 + Math.Cos(Lat1) * Math.Cos(Lat2) * Math.Sin(dLong / 2) ^ 2
        Return CInt(Math.Round(2 * 6371000 * Math.Asin(Math.Sqrt(a))))
    End Function

    ''' <summary>
    ''' The velocity in metres per minute. The clock's variation (seconds, minus for a losing
    ''' clock) is spread over the time from ring in to ring out, and the dark hours are taken off
    ''' for each night between the liberation and the clocking.
    ''' </summary>
    Public Function RaceVelocity(ByVal Distance As Integer, ByVal ReleaseDT As DateTime, ByVal ClockStartDT As DateTime, ByVal ClockStopDT As DateTime, ByVal BirdClockDT As DateTime, ByVal Variation As Integer, ByVal DarkHours As DateTime) As Decimal
        Dim Correction As Double = 0
        If ClockStopDT > ClockStartDT Then
            Correction = Variation * (BirdClockDT - ClockStartDT).TotalSeconds / (ClockStopDT - ClockStartDT).TotalSeconds
        End If
        Dim Nights As Integer = (BirdClockDT.Date - ReleaseDT.Date).Days
        Dim FlyingMinutes As Double = ((BirdClockDT - ReleaseDT).TotalSeconds - Correction - Nights * DarkHours.TimeOfDay.TotalSeconds) / 60
        If FlyingMinutes <= 0 Then Return 0
        Return Math.Round(CDec(Distance / FlyingMinutes), 3)
    End Function
End Module
