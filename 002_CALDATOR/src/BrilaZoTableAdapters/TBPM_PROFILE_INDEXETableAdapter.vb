Namespace CALDATOR.BrilaZoTableAdapters
''' <summary>
''' Declares only an empty parameterless constructor, so instances hold no state.
''' </summary>
Public Class TBPM_PROFILE_INDEXETableAdapter

    Public Sub New()
    End Sub

End Class
End Namespace
