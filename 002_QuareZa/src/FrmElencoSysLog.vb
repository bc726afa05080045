Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.Data.Sql
Imports System.ComponentModel
Imports DevExpress

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmElencoSysLog
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Dim data As DataTable

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so other managed objects must
        ' not be touched; components stays Nothing when the designer added no component that needs
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on every path, including when components is Nothing, or the
        ' window handle and the controls are not released.
        MyBase.Dispose(disposing)
    End Sub
End Class
