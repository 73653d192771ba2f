' Stand-in for the reporting engine's event types: the arguments that the reports' handlers fill.
Namespace Report.Events

    Public Delegate Sub StiGetValueEventHandler(ByVal sender As Object, ByVal e As StiGetValueEventArgs)
    Public Delegate Sub StiValueEventHandler(ByVal sender As Object, ByVal e As StiValueEventArgs)

    ''' <summary>The text a cell prints; StoreToPrinted asks for it to be filled in later by SetText.</summary>
    Public Class StiGetValueEventArgs
        Inherits System.EventArgs

        Public Property Value As String
        Public Property StoreToPrinted As Boolean
    End Class

    ''' <summary>A value such as a group key.</summary>
    Public Class StiValueEventArgs
        Inherits System.EventArgs

        Public Property Value As Object
    End Class

End Namespace
