' Handles the form's construction and disposal: the constructor builds the designer-defined
' controls, and Dispose releases the designer's component container before the base form cleans
' up.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports iTooth_BL
Imports iTooth_DAL
Imports HDF = iTooth_Resources.HealthDataFields
Imports FormEnterClaimDetails
Imports Members
Imports System.Drawing.Drawing2D
Imports iTooth
Imports ProviderInfo
Imports iTooth_Tariffs
Imports WindowsFormsApplication1
Imports Provider_Claims
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports RenvaTro.RunRuleEngine
Imports iTooth_Resources

Partial Public Class frmMember
    Inherits System.Windows.Forms.Form

    Public xLineErr As Int32 = 0
    Public xChecker As Integer = 0
    Public xLineDrawn As Boolean = False

    Dim xRowHeader As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization, and
        ' components stays Nothing when the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
