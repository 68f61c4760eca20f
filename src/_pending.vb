' TEMPORARY: replaced by the issues that write these.
Module pending_mod
    Public Sub setup_equations(ByVal selequ As String, ByVal parent_index As Integer, ByVal node_index As Integer, ByVal sender_type As Control)
    End Sub
End Module
