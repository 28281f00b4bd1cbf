Namespace ObredexCommon.Obredex

    ''' <summary>Every screen keeps one; none calls anything on it.</summary>
    Public Class Convert
    End Class

End Namespace
