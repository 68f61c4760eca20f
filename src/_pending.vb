' TEMPORARY: replaced by the issues that write these.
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
