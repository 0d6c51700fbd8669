Namespace dsClaimsTableAdapters

    Partial Public Class listTariffTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

    End Class

End Namespace
