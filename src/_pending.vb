' TEMPORARY: replaced by the issues that write these.
Module pending_mod
    Public Sub setup_equations(ByVal selequ As String, ByVal parent_index As Integer, ByVal node_index As Integer, ByVal sender_type As Control)
    End Sub
End Module
Friend Class diff_liq_1
    Inherits Form
    Public Shared ReadOnly Property DefInstance As diff_liq_1
        Get
            Return New diff_liq_1()
        End Get
    End Property
End Class
Friend Class gasdiff
    Inherits Form
    Public Shared ReadOnly Property DefInstance As gasdiff
        Get
            Return New gasdiff()
        End Get
    End Property
End Class
