Partial Public Class CCalcolaFuse

    ''' <summary>
    ''' Kth of the band holding the fuse temperature: the fuse's CoeffDerating rows, or the default
    ''' bands when the catalogue has none for it. Below the first band the first Kth applies, above
    ''' the last band the last one.
    ''' </summary>
    Private Function GetDerating(ByVal Temperature As Single, ByVal IDFuse As Integer) As Single
        Dim Bande As New List(Of CoeffDeratingFromTo)
        For Each Row As InstrProgramDataSet.CoeffDeratingRow In My.DataBase.DBInstrConfig.AdapterManager.CoeffDeratingTableAdapter.GetDataByIDFuse(IDFuse)
            Bande.Add(New CoeffDeratingFromTo(Row.Tfuse_CalcolataFrom, Row.Tfuse_CalcolataTo, Row.Kth))
        Next
        If Bande.Count = 0 Then Bande.AddRange(m_CoeffDeratingTableDefault)
        Bande.Sort(Function(a, b) a.m_TFuseFrom.CompareTo(b.m_TFuseFrom))
        For Each Banda As CoeffDeratingFromTo In Bande
            If Temperature < Banda.m_TFuseTo Then Return Banda.m_Kth
        Next
        Return Bande(Bande.Count - 1).m_Kth
    End Function

End Class
