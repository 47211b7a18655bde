' Filters for certificate and log rows. Small key classes hold a race name, the keys of one bird
' or a list of clubs, and each method tests one typed DataSet1 row against those keys and returns
' a Boolean, a shape that fits Predicate(Of T) for that row type. Some filters also read the
' organisation and scheme combo boxes of a SchemeLog form on each call. They reach the form
' through a FormChoices, FedSelection or CombineSelection holder or a direct Form field, so the
' selection showing when filtering runs decides which rows pass. Most result filters match the
' race name first and then narrow by the club, federation, combine or union column, by league
' against the scheme box, or by the JUNIORS league. Most copy constructors copy the string keys
' but leave the holder reference unset, so a copied key object needs its holder assigned before
' any filter that reads it.
Partial Public Class SchemeLog
    Inherits Form

    Partial Friend Class FormChoices
        ''' <summary>
        ''' The nested key filters reach OrganisationComboBox and SchemeComboBox through this form
        ''' reference. Any key object pointing at this FormChoices sees a new selection on its next
        ''' call, with no need to rebuild the keys.
        ''' </summary>
        Public Form As SchemeLog

        Partial Friend Class OrganisationRaceKeys
            ''' <summary>
            ''' These fields are the keys the filters below read. Choices must be set before any
            ''' RaceResults filter runs. The combo box text is read on every call, so the selection
            ''' at filtering time decides the result.
            ''' </summary>
            Public Letters As String
            Public RingNo As String
            Public Year As String
            Public RaceName As String
            Public MemberNo As String
            Public Choices As FormChoices

            ''' <summary>
            ''' All three tests must pass: the race name, Club equal to the organisation box text,
            ''' and League equal to the scheme box text. AndAlso stops at a race mismatch, so the
            ''' form is read only for rows of this race. With RaceName "R1", box texts "Town" and
            ''' "Open", a row ("R1", "Town", "Juniors") fails on the league test.
            ''' </summary>
            Public Function ClubLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                    result.Club = Choices.Form.OrganisationComboBox.Text AndAlso
                    result.League = Choices.Form.SchemeComboBox.Text
            End Function

            ''' <summary>
            ''' This is the federation form of the club filter: the race must match, Fed must equal
            ''' the organisation box text, and the JUNIORS league is left out. The scheme box is not
            ''' read.
            ''' </summary>
            Public Function FedResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                    result.Fed = Choices.Form.OrganisationComboBox.Text AndAlso
                       result.League <> "JUNIORS"
            End Function

            ''' <summary>
            ''' This works like FedResultsWithoutJuniors without the league test, so the
            ''' federation's JUNIORS rows are kept.
            ''' </summary>
            Public Function FedResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                result.Fed = Choices.Form.OrganisationComboBox.Text
            End Function

            ''' <summary>
            ''' Federation rows of the race are held to one league, the scheme box text. Because
            ''' that text is compared for equality, a scheme box showing JUNIORS returns the junior
            ''' rows.
            ''' </summary>
            Public Function FedLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                result.Fed = Choices.Form.OrganisationComboBox.Text AndAlso
                    result.League = Choices.Form.SchemeComboBox.Text
            End Function

            Public Function CombineResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                ' AndAlso binds tighter than Or, so a row passes when either combine column holds
                ' the selected name and its league is not JUNIORS. Or does not short-circuit, so
                ' both groups run. Example: with RaceName "R1" and box "North", a row ("R1",
                ' Combine1 "South", Combine2 "North", League "Open") fails the first group and
                ' passes the second, so it is kept.
                Return result.RaceName = RaceName AndAlso
                    result.Combine1 = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS" Or
                       result.RaceName = RaceName AndAlso
                       result.Combine2 = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS"
            End Function

            Public Function CombineResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                ' Same grouping as CombineResultsWithoutJuniors without the junior test: (race and Combine1) Or (race and
                ' Combine2).
                Return result.RaceName = RaceName AndAlso
                    result.Combine1 = Choices.Form.OrganisationComboBox.Text Or
                    result.RaceName = RaceName AndAlso
                    result.Combine2 = Choices.Form.OrganisationComboBox.Text
            End Function

            Public Function CombineLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                ' Same grouping as CombineResultsWithoutJuniors, with the league held to the selected scheme in each group.
                Return result.RaceName = RaceName AndAlso
                    result.Combine1 = Choices.Form.OrganisationComboBox.Text AndAlso
                    result.League = Choices.Form.SchemeComboBox.Text Or
                    result.RaceName = RaceName AndAlso
                    result.Combine2 = Choices.Form.OrganisationComboBox.Text AndAlso
                    result.League = Choices.Form.SchemeComboBox.Text
            End Function

            ''' <summary>
            ''' This identity test for one bird in the overall log needs member number, ring number,
            ''' letters and year all equal to the stored keys. A difference in any one, such as the
            ''' year, makes it a different bird. No form state is read, so Choices need not be set.
            ''' </summary>
            Public Function SameBird(ByVal bird As DataSet1.BirdsOverallLogRow) As Boolean
                Return bird.MemNo = MemberNo AndAlso
                    bird.RingNo = RingNo AndAlso
                    bird.Letters = Letters AndAlso
                    bird.Year = Year
            End Function
        End Class

        ''' <summary>
        ''' This class has the same fields as OrganisationRaceKeys, plus a copy constructor and
        ''' race-only and race-plus-league filters. Filters that name the organisation or scheme box
        ''' go through Choices.Form.
        ''' </summary>
        Friend Class RaceKeys
            Public Letters As String
            Public RingNo As String
            Public Year As String
            Public RaceName As String
            Public MemberNo As String
            Public Choices As FormChoices

            ''' <summary>
            ''' The copy takes the four bird keys and the race name but not Choices. Set Choices before
            ''' calling RaceLeagueResults or the Club, Fed and Combine filters, or they throw once a race name matches. Passing Nothing
            ''' leaves every field Nothing.
            ''' </summary>
            Public Sub New(ByVal other As RaceKeys)
                If other IsNot Nothing Then
                    MemberNo = other.MemberNo
                    RingNo = other.RingNo
                    Year = other.Year
                    RaceName = other.RaceName
                    Letters = other.Letters
                End If
            End Sub

            Public Function RaceResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                ' This filter drops JUNIORS and JuniorResults keeps only JUNIORS, so together they split one
                ' race's rows in two. RaceResultsWithJuniors returns both.
                Return result.RaceName = RaceName AndAlso result.League <> "JUNIORS"
            End Function

            ''' <summary>
            ''' No form state is read, so this filter runs on a copy whose Choices is still Nothing.
            ''' Every row of the race passes, whatever its league.
            ''' </summary>
            Public Function RaceResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName
            End Function

            ''' <summary>
            ''' This is the only filter in this class that checks the scheme without an organisation
            ''' column: the race name plus League equal to the scheme box text.
            ''' </summary>
            Public Function RaceLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.League = Choices.Form.SchemeComboBox.Text
            End Function

            ''' <summary>
            ''' In the club trio, WithoutJuniors drops the JUNIORS league, WithJuniors keeps it, and
            ''' ClubLeagueResults keeps only the league named by the scheme box. Unlike in
            ''' ClubRaceKeys, the race name is tested first, so Choices is touched only for rows of
            ''' this race.
            ''' </summary>
            Public Function ClubResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Club = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS"
            End Function

            Public Function ClubResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Club = Choices.Form.OrganisationComboBox.Text
            End Function

            Public Function ClubLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Club = Choices.Form.OrganisationComboBox.Text AndAlso result.League = Choices.Form.SchemeComboBox.Text
            End Function

            ''' <summary>
            ''' The federation filters follow the club trio, with Fed in place of Club.
            ''' </summary>
            Public Function FedResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Fed = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS"
            End Function

            Public Function FedResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Fed = Choices.Form.OrganisationComboBox.Text
            End Function

            Public Function FedLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Fed = Choices.Form.OrganisationComboBox.Text AndAlso result.League = Choices.Form.SchemeComboBox.Text
            End Function
            ''' <summary>
            ''' A row whose Combine1 and Combine2 both hold the selected name still yields a single
            ''' True, so it is not counted twice by this filter.
            ''' </summary>
            Public Function CombineResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Combine1 = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS" Or
                    result.RaceName = RaceName AndAlso result.Combine2 = Choices.Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS"
            End Function

            Public Function CombineResultsWithJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Combine1 = Choices.Form.OrganisationComboBox.Text Or
                    result.RaceName = RaceName AndAlso result.Combine2 = Choices.Form.OrganisationComboBox.Text
            End Function

            Public Function CombineLeagueResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso result.Combine1 = Choices.Form.OrganisationComboBox.Text AndAlso result.League = Choices.Form.SchemeComboBox.Text Or
                    result.RaceName = RaceName AndAlso result.Combine2 = Choices.Form.OrganisationComboBox.Text AndAlso result.League = Choices.Form.SchemeComboBox.Text
            End Function
            ''' <summary>
            ''' This is the same four-key bird match as OrganisationRaceKeys.SameBird. The copy
            ''' constructor carries all four keys, so a copied RaceKeys matches the same bird as its
            ''' source.
            ''' </summary>
            Public Function SameBird(ByVal bird As DataSet1.BirdsOverallLogRow) As Boolean
                Return bird.MemNo = MemberNo AndAlso
                    bird.RingNo = RingNo AndAlso
                    bird.Letters = Letters AndAlso
                    bird.Year = Year
            End Function
        End Class

    End Class


    Friend Class ClubRaceKeys
        Public RaceName As String
        Public Form As SchemeLog

        ''' <summary>
        ''' Both RaceName and Form are copied, so a copy filters the same rows as its source without
        ''' further setup. Passing Nothing leaves both fields Nothing.
        ''' </summary>
        Public Sub New(ByVal other As ClubRaceKeys)
            If other IsNot Nothing Then
                RaceName = other.RaceName
                Form = other.Form
            End If
        End Sub

        ''' <summary>
        ''' Club is tested first, so Form is read for every row, including rows of other races. Form
        ''' must be set before filtering.
        ''' </summary>
        Public Function ClubResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
            Return result.Club = Form.OrganisationComboBox.Text AndAlso
                   result.RaceName = RaceName AndAlso
                   result.League <> "JUNIORS"
        End Function
    End Class


    Friend Class ClubEntryKeys
        Public ClubName As String
        Public RaceName As String

        Public Sub New(ByVal other As ClubEntryKeys)
            If other IsNot Nothing Then
                ClubName = other.ClubName
                RaceName = other.RaceName
            End If
        End Sub

        ''' <summary>
        ''' The club here comes from the stored ClubName, not from the combo box, so the form
        ''' selection has no effect on which participant rows pass.
        ''' </summary>
        Public Function ClubEntries(ByVal entry As DataSet1.ParticipantsRow) As Boolean
            Return entry.Club = ClubName AndAlso
                   entry.RaceName = RaceName
        End Function

        ''' <summary>
        ''' Only the race name is tested here; ClubName does not narrow TempRaceResults rows.
        ''' </summary>
        Public Function RaceCertificates(ByVal certificate As DataSet1.TempRaceResultsRow) As Boolean
            Return certificate.RaceName = RaceName
        End Function

    End Class


    Friend Class RaceResultsKey
        Public RaceName As String

        Public Sub New(ByVal other As RaceResultsKey)
            If other IsNot Nothing Then
                RaceName = other.RaceName
            End If
        End Sub

        ''' <summary>
        ''' The test is the same as RaceKeys.RaceResultsWithoutJuniors, but this class carries only
        ''' the race name, so it has no form to set up.
        ''' </summary>
        Public Function RaceResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
            Return result.RaceName = RaceName AndAlso
                   result.League <> "JUNIORS"
        End Function
    End Class


    Friend Class UnionRaceKey
        Public RaceName As String

        Public Sub New(ByVal other As UnionRaceKey)
            If other IsNot Nothing Then
                RaceName = other.RaceName
            End If
        End Sub

        ''' <summary>
        ''' RaceEntries and RaceEntriesForLog apply the same race-name test to participant rows, and
        ''' RaceCertificates does the same for TempRaceResults rows, so all three select by race
        ''' alone.
        ''' </summary>
        Public Function RaceEntries(ByVal entry As DataSet1.ParticipantsRow) As Boolean
            Return entry.RaceName = RaceName
        End Function

        Public Function RaceEntriesForLog(ByVal entry As DataSet1.ParticipantsRow) As Boolean
            Return entry.RaceName = RaceName
        End Function

        Public Function RaceCertificates(ByVal certificate As DataSet1.TempRaceResultsRow) As Boolean
            Return certificate.RaceName = RaceName
        End Function
    End Class

    ''' <summary>
    ''' Both nested key classes share this holder: ClubNames drives the participant filters in
    ''' FedEntryKeys, and Form drives the result filter in FedResultKeys.
    ''' </summary>
    Friend Class FedSelection
        Public ClubNames As List(Of String)
        Public Form As SchemeLog

        Friend Class FedResultKeys
            Public RaceName As String
            Public Selection As FedSelection


            ''' <summary>
            ''' Selection is not copied; it must be set before FedResultsWithoutJuniors runs.
            ''' </summary>
            Public Sub New(ByVal other As FedResultKeys)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' The federation is read from Selection.Form, not from Selection.ClubNames, so results
            ''' follow the combo box while entries follow the club list.
            ''' </summary>
            Public Function FedResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                    result.Fed = Selection.Form.OrganisationComboBox.Text AndAlso
                       result.League <> "JUNIORS"
            End Function
        End Class

        Friend Class FedEntryKeys
            Public RaceName As String
            Public Selection As FedSelection

            ''' <summary>
            ''' Selection is not copied; it must be set before ListedClubEntries or ListedClubEntriesForLog runs.
            ''' </summary>
            Public Sub New(ByVal other As FedEntryKeys)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' An entry passes when its race matches and its club appears in Selection.ClubNames.
            ''' List.Contains uses default string equality, which is ordinal and case-sensitive.
            ''' With ClubNames {"A","B"}, an entry of club "C" fails and one of club "B" passes. An
            ''' empty list passes nothing, and a Nothing list throws as soon as a row of the race is
            ''' reached.
            ''' </summary>
            Public Function ListedClubEntries(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            ''' <summary>
            ''' The test is exactly the same as ListedClubEntries.
            ''' </summary>
            Public Function ListedClubEntriesForLog(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            Public Function RaceCertificates(ByVal certificate As DataSet1.TempRaceResultsRow) As Boolean
                Return certificate.RaceName = RaceName
            End Function
        End Class
    End Class

    ''' <summary>
    ''' This has the same layout as FedSelection, for combines: ClubNames feeds CombineEntryKeys and
    ''' Form feeds CombineResultKeys.
    ''' </summary>
    Friend Class CombineSelection
        Public ClubNames As List(Of String)
        Public Form As SchemeLog

        Friend Class CombineResultKeys
            Public RaceName As String
            Public Selection As CombineSelection


            ''' <summary>
            ''' Selection is not copied; it must be set before Combine1ResultsWithoutJuniors runs.
            ''' </summary>
            Public Sub New(ByVal other As CombineResultKeys)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' Only Combine1 is checked here, while RaceKeys.CombineResultsWithoutJuniors accepts a
            ''' match in either Combine1 or Combine2. A row whose selected combine sits only in
            ''' Combine2 does not pass here.
            ''' </summary>
            Public Function Combine1ResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                    result.Combine1 = Selection.Form.OrganisationComboBox.Text AndAlso
                       result.League <> "JUNIORS"
            End Function
        End Class

        Friend Class CombineEntryKeys
            Public RaceName As String
            Public Selection As CombineSelection


            ''' <summary>
            ''' Selection is not copied; it must be set before ListedClubEntries or ListedClubEntriesForLog runs.
            ''' </summary>
            Public Sub New(ByVal other As CombineEntryKeys)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' This is the same club-list test as in the federation and club selections: a club
            ''' passes only if its exact name is in Selection.ClubNames.
            ''' </summary>
            Public Function ListedClubEntries(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            Public Function ListedClubEntriesForLog(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            Public Function RaceCertificates(ByVal certificate As DataSet1.TempRaceResultsRow) As Boolean
                Return certificate.RaceName = RaceName
            End Function
        End Class
    End Class

    ''' <summary>
    ''' This holder has only the club list and no form reference, unlike FedSelection and
    ''' CombineSelection, so none of its nested filters read the combo boxes.
    ''' </summary>
    Friend Class ClubSelection
        Public ClubNames As List(Of String)


        Friend Class JuniorRaceKey
            Public RaceName As String

            Public Sub New(ByVal other As JuniorRaceKey)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' This filter is the complement of the junior exclusions above, returning only the
            ''' JUNIORS league of race RaceName.
            ''' </summary>
            Public Function JuniorResults(ByVal result As DataSet1.RaceResultsRow) As Boolean
                Return result.RaceName = RaceName AndAlso
                       result.League = "JUNIORS"
            End Function
        End Class

        Friend Class ListedClubEntryKeys
            Public RaceName As String
            Public Selection As ClubSelection

            ''' <summary>
            ''' Selection is not copied; it must be set before ListedClubEntries or ListedClubEntriesForLog runs.
            ''' </summary>
            Public Sub New(ByVal other As ListedClubEntryKeys)
                If other IsNot Nothing Then
                    RaceName = other.RaceName
                End If
            End Sub

            ''' <summary>
            ''' The race must match and the club must be in Selection.ClubNames. Duplicate names in
            ''' the list change nothing, since Contains only asks whether the name is present.
            ''' </summary>
            Public Function ListedClubEntries(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            Public Function ListedClubEntriesForLog(ByVal entry As DataSet1.ParticipantsRow) As Boolean
                Return entry.RaceName = RaceName AndAlso Selection.ClubNames.Contains(entry.Club)
            End Function

            Public Function RaceCertificates(ByVal certificate As DataSet1.TempRaceResultsRow) As Boolean
                Return certificate.RaceName = RaceName
            End Function
        End Class
    End Class

    Partial Friend Class TruckUnionKeys
        Public Race1 As String
        Public Race2 As String
        Public TruckRaceName As String
        Public Form As SchemeLog

        ''' <summary>
        ''' All four fields are copied, including Form, so a copy is ready to filter at once.
        ''' Passing Nothing leaves every field Nothing.
        ''' </summary>
        Public Sub New(ByVal other As TruckUnionKeys)
            If other IsNot Nothing Then
                Race2 = other.Race2
                Race1 = other.Race1
                Form = other.Form
                TruckRaceName = other.TruckRaceName
            End If
        End Sub

        ''' <summary>
        ''' Example: with Race1 "A", Race2 "B" and union box "East", a row ("B", Union "East",
        ''' League "Open") fails the first group on race name and passes the second, while ("A",
        ''' "East", "JUNIORS") fails both. TruckRaceName is not read by this filter.
        ''' </summary>
        Public Function UnionResultsWithoutJuniors(ByVal result As DataSet1.RaceResultsRow) As Boolean
            ' This filter accepts rows of either race name, Race1 or Race2, within the selected union,
            ' leaving out juniors. It is grouped as (Race1 group) Or (Race2 group). Both groups are
            ' always evaluated, so Form is read whenever either race name matches.
            Return result.RaceName = Race1 AndAlso result.Union = Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS" Or
                       result.RaceName = Race2 AndAlso result.Union = Form.OrganisationComboBox.Text AndAlso result.League <> "JUNIORS"
        End Function

    End Class
End Class
