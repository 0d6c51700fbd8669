' Stands in for DevExpress.XtraEditors.SimpleButton and its LookAndFeel.Style: a plain button.
Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Style3D
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
    End Class

End Namespace
