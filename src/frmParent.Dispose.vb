Partial Public Class frmParent
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Skipped when called from the finalizer, because the contained components may already be
        ' finalized.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Always runs, so the base form releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
#End Region
End Class
