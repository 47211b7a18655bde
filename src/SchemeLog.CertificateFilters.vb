Partial Public Class SchemeLog
    Inherits Form

    Partial Friend Class fz
        Public dfq As SchemeLog

        Partial Friend Class gb
            ''' <summary>
            ''' These fields are the keys the filters below read. dgs must be set before any
            ''' RaceResults filter runs. The combo box text is read on every call, so the selection
            ''' at filtering time decides the result.
            ''' </summary>
            Public dgn As String
            Public dgo As String
            Public dgp As String
            Public dgq As String
            Public dgr As String
            Public dgs As fz

            Public Function dgy(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dgq AndAlso
                    gp.Club = dgs.dfq.OrganisationComboBox.Text AndAlso
                    gp.League = dgs.dfq.SchemeComboBox.Text
            End Function

            Public Function dgz(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' "JUNIORS" is compared with =, so it follows the Option Compare setting. Under
                ' Binary, the language default, a league spelled "Juniors" is not excluded.
                Return gp.RaceName = dgq AndAlso
                    gp.Fed = dgs.dfq.OrganisationComboBox.Text AndAlso
                       gp.League <> "JUNIORS"
            End Function

            Public Function dha(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dgq AndAlso
                gp.Fed = dgs.dfq.OrganisationComboBox.Text
            End Function

            Public Function dhb(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dgq AndAlso
                gp.Fed = dgs.dfq.OrganisationComboBox.Text AndAlso
                    gp.League = dgs.dfq.SchemeComboBox.Text
            End Function

            Public Function dhc(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' AndAlso binds tighter than Or, so this reads (race, Combine1, not juniors) Or
                ' (race, Combine2, not juniors). A row matching both combines is still returned
                ' once as True. Or does not short-circuit, so the Combine2 group is always
                ' evaluated.
                Return gp.RaceName = dgq AndAlso
                    gp.Combine1 = dgs.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS" Or
                       gp.RaceName = dgq AndAlso
                       gp.Combine2 = dgs.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS"
            End Function

            Public Function dhd(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' Same grouping as dhc without the junior test: (race and Combine1) Or (race and
                ' Combine2).
                Return gp.RaceName = dgq AndAlso
                    gp.Combine1 = dgs.dfq.OrganisationComboBox.Text Or
                    gp.RaceName = dgq AndAlso
                    gp.Combine2 = dgs.dfq.OrganisationComboBox.Text
            End Function

            Public Function dhe(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' Same grouping as dhc, with the league held to the selected scheme in each group.
                Return gp.RaceName = dgq AndAlso
                    gp.Combine1 = dgs.dfq.OrganisationComboBox.Text AndAlso
                    gp.League = dgs.dfq.SchemeComboBox.Text Or
                    gp.RaceName = dgq AndAlso
                    gp.Combine2 = dgs.dfq.OrganisationComboBox.Text AndAlso
                    gp.League = dgs.dfq.SchemeComboBox.Text
            End Function

            ''' <summary>
            ''' All four keys must match, so a bird with the same ring but other letters or another
            ''' year is a different row.
            ''' </summary>
            Public Function dhf(ByVal n As DataSet1.BirdsOverallLogRow) As Boolean
                Return n.MemNo = dgr AndAlso
                    n.RingNo = dgo AndAlso
                    n.Letters = dgn AndAlso
                    n.Year = dgp
            End Function
        End Class

        Friend Class gc
            Public dhg As String
            Public dhh As String
            Public dhi As String
            Public dhj As String
            Public dhk As String
            Public dhl As fz

            ''' <summary>
            ''' The copy takes the four bird keys and the race name but not dhl. Set dhl before
            ''' calling dho or dhp to dhx, or they throw once a race name matches. Passing Nothing
            ''' leaves every field Nothing.
            ''' </summary>
            Public Sub New(ByVal other As gc)
                If other IsNot Nothing Then
                    dhk = other.dhk
                    dhh = other.dhh
                    dhi = other.dhi
                    dhj = other.dhj
                    dhg = other.dhg
                End If
            End Sub

            Public Function dhm(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' This filter drops JUNIORS and dji keeps only JUNIORS, so together they split one
                ' race's rows in two. dhn returns both.
                Return gp.RaceName = dhj AndAlso gp.League <> "JUNIORS"
            End Function

            Public Function dhn(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj
            End Function

            Public Function dho(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.League = dhl.dfq.SchemeComboBox.Text
            End Function

            Public Function dhp(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Club = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS"
            End Function

            Public Function dhq(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Club = dhl.dfq.OrganisationComboBox.Text
            End Function

            Public Function dhr(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Club = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League = dhl.dfq.SchemeComboBox.Text
            End Function

            Public Function dhs(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Fed = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS"
            End Function

            Public Function dht(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Fed = dhl.dfq.OrganisationComboBox.Text
            End Function

            Public Function dhu(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Fed = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League = dhl.dfq.SchemeComboBox.Text
            End Function
            Public Function dhv(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                ' Grouped as (race, Combine1, not juniors) Or (race, Combine2, not juniors),
                ' because AndAlso binds tighter than Or.
                Return gp.RaceName = dhj AndAlso gp.Combine1 = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS" Or
                    gp.RaceName = dhj AndAlso gp.Combine2 = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS"
            End Function

            Public Function dhw(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Combine1 = dhl.dfq.OrganisationComboBox.Text Or
                    gp.RaceName = dhj AndAlso gp.Combine2 = dhl.dfq.OrganisationComboBox.Text
            End Function

            Public Function dhx(ByVal gp As DataSet1.RaceResultsRow) As Boolean
                Return gp.RaceName = dhj AndAlso gp.Combine1 = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League = dhl.dfq.SchemeComboBox.Text Or
                    gp.RaceName = dhj AndAlso gp.Combine2 = dhl.dfq.OrganisationComboBox.Text AndAlso gp.League = dhl.dfq.SchemeComboBox.Text
            End Function
            Public Function dhy(ByVal n As DataSet1.BirdsOverallLogRow) As Boolean
                Return n.MemNo = dhk AndAlso
                    n.RingNo = dhh AndAlso
                    n.Letters = dhg AndAlso
                    n.Year = dhi
            End Function
        End Class

    End Class


    Friend Class gd
        Public dhz As String
        Public dia As SchemeLog

        Public Sub New(ByVal other As gd)
            If other IsNot Nothing Then
                dhz = other.dhz
                dia = other.dia
            End If
        End Sub

        ''' <summary>
        ''' Club is tested first, so dia is read for every row, including rows of other races. dia
        ''' must be set before filtering.
        ''' </summary>
        Public Function dib(ByVal n As DataSet1.RaceResultsRow) As Boolean
            Return n.Club = dia.OrganisationComboBox.Text AndAlso
                   n.RaceName = dhz AndAlso
                   n.League <> "JUNIORS"
        End Function
    End Class


    Friend Class ge
        Public dic As String
        Public did As String

        Public Sub New(ByVal other As ge)
            If other IsNot Nothing Then
                dic = other.dic
                did = other.did
            End If
        End Sub

        Public Function die(ByVal n As DataSet1.ParticipantsRow) As Boolean
            Return n.Club = dic AndAlso
                   n.RaceName = did
        End Function

        ''' <summary>
        ''' Only the race name is tested here; dic does not narrow TempRaceResults rows.
        ''' </summary>
        Public Function dif(ByVal n As DataSet1.TempRaceResultsRow) As Boolean
            Return n.RaceName = did
        End Function

    End Class


    Friend Class gf
        Public dig As String

        Public Sub New(ByVal other As gf)
            If other IsNot Nothing Then
                dig = other.dig
            End If
        End Sub

        Public Function dih(ByVal n As DataSet1.RaceResultsRow) As Boolean
            Return n.RaceName = dig AndAlso
                   n.League <> "JUNIORS"
        End Function
    End Class


    Friend Class gg
        Public dii As String

        Public Sub New(ByVal other As gg)
            If other IsNot Nothing Then
                dii = other.dii
            End If
        End Sub

        Public Function dij(ByVal prt As DataSet1.ParticipantsRow) As Boolean
            Return prt.RaceName = dii
        End Function

        Public Function dik(ByVal prt As DataSet1.ParticipantsRow) As Boolean
            Return prt.RaceName = dii
        End Function

        Public Function dil(ByVal n As DataSet1.TempRaceResultsRow) As Boolean
            Return n.RaceName = dii
        End Function
    End Class

    Friend Class gh
        Public [dim] As List(Of String)
        Public din As SchemeLog

        Friend Class gi
            Public dio As String
            Public dip As gh


            ''' <summary>
            ''' dip is not copied; it must be set before diq runs.
            ''' </summary>
            Public Sub New(ByVal other As gi)
                If other IsNot Nothing Then
                    dio = other.dio
                End If
            End Sub

            Public Function diq(ByVal n As DataSet1.RaceResultsRow) As Boolean
                Return n.RaceName = dio AndAlso
                    n.Fed = dip.din.OrganisationComboBox.Text AndAlso
                       n.League <> "JUNIORS"
            End Function
        End Class

        Friend Class gj
            Public dir As String
            Public dis As gh

            ''' <summary>
            ''' dis is not copied; it must be set before dit or diu runs.
            ''' </summary>
            Public Sub New(ByVal other As gj)
                If other IsNot Nothing Then
                    dir = other.dir
                End If
            End Sub

            Public Function dit(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                ' List.Contains uses ordinal, case-sensitive equality, unlike the = tests, so a
                ' club differing only in case is left out. The list is read only after the race
                ' name matches.
                Return prt.RaceName = dir AndAlso dis.[dim].Contains(prt.Club)
            End Function

            Public Function diu(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                Return prt.RaceName = dir AndAlso dis.[dim].Contains(prt.Club)
            End Function

            Public Function div(ByVal n As DataSet1.TempRaceResultsRow) As Boolean
                Return n.RaceName = dir
            End Function
        End Class
    End Class

    Friend Class gk
        Public diw As List(Of String)
        Public dix As SchemeLog

        Friend Class gl
            Public diy As String
            Public diz As gk


            ''' <summary>
            ''' diz is not copied; it must be set before dja runs.
            ''' </summary>
            Public Sub New(ByVal other As gl)
                If other IsNot Nothing Then
                    diy = other.diy
                End If
            End Sub

            Public Function dja(ByVal n As DataSet1.RaceResultsRow) As Boolean
                Return n.RaceName = diy AndAlso
                    n.Combine1 = diz.dix.OrganisationComboBox.Text AndAlso
                       n.League <> "JUNIORS"
            End Function
        End Class

        Friend Class gm
            Public djb As String
            Public djc As gk


            ''' <summary>
            ''' djc is not copied; it must be set before djd or dje runs.
            ''' </summary>
            Public Sub New(ByVal other As gm)
                If other IsNot Nothing Then
                    djb = other.djb
                End If
            End Sub

            Public Function djd(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                Return prt.RaceName = djb AndAlso djc.diw.Contains(prt.Club)
            End Function

            Public Function dje(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                Return prt.RaceName = djb AndAlso djc.diw.Contains(prt.Club)
            End Function

            Public Function djf(ByVal n As DataSet1.TempRaceResultsRow) As Boolean
                Return n.RaceName = djb
            End Function
        End Class
    End Class

    Friend Class gn
        Public djg As List(Of String)


        Friend Class go
            Public djh As String

            Public Sub New(ByVal other As go)
                If other IsNot Nothing Then
                    djh = other.djh
                End If
            End Sub

            ''' <summary>
            ''' This filter is the complement of the junior exclusions above, returning only the
            ''' JUNIORS league of race djh.
            ''' </summary>
            Public Function dji(ByVal n As DataSet1.RaceResultsRow) As Boolean
                Return n.RaceName = djh AndAlso
                       n.League = "JUNIORS"
            End Function
        End Class

        Friend Class gq
            Public djj As String
            Public djk As gn

            ''' <summary>
            ''' djk is not copied; it must be set before djl or djm runs.
            ''' </summary>
            Public Sub New(ByVal other As gq)
                If other IsNot Nothing Then
                    djj = other.djj
                End If
            End Sub

            Public Function djl(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                Return prt.RaceName = djj AndAlso djk.djg.Contains(prt.Club)
            End Function

            Public Function djm(ByVal prt As DataSet1.ParticipantsRow) As Boolean
                Return prt.RaceName = djj AndAlso djk.djg.Contains(prt.Club)
            End Function

            Public Function djn(ByVal n As DataSet1.TempRaceResultsRow) As Boolean
                Return n.RaceName = djj
            End Function
        End Class
    End Class

    Partial Friend Class gr
        Public djo As String
        Public djp As String
        Public djq As String
        Public djr As SchemeLog

        Public Sub New(ByVal other As gr)
            If other IsNot Nothing Then
                djp = other.djp
                djo = other.djo
                djr = other.djr
                djq = other.djq
            End If
        End Sub

        Public Function djs(ByVal gp As DataSet1.RaceResultsRow) As Boolean
            ' This filter accepts rows of either race name, djo or djp, within the selected union,
            ' leaving out juniors. It is grouped as (djo group) Or (djp group). Both groups are
            ' always evaluated, so djr is read whenever either race name matches.
            Return gp.RaceName = djo AndAlso gp.Union = djr.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS" Or
                       gp.RaceName = djp AndAlso gp.Union = djr.OrganisationComboBox.Text AndAlso gp.League <> "JUNIORS"
        End Function

    End Class
End Class
