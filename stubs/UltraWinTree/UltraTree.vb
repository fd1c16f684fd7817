' Stand-in for the commercial UltraWinTree tree control, which no registry serves. It holds only
' the members that UltraTree's files call and hands the work on to the Windows Forms TreeView.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinTree

    Public Enum ExpandAllType
        Always
    End Enum

    Public Enum Scrollbar
        Never
    End Enum

    Public Class UltraTreeNode
        Inherits TreeNode
    End Class

    Public Class UltraTree
        Inherits TreeView
        Implements ISupportInitialize

        Public Property ImageTransparentColor As Color

        Public Property NodeConnectorColor As Color
            Get
                Return LineColor
            End Get
            Set(ByVal value As Color)
                LineColor = value
            End Set
        End Property

        Public Shadows WriteOnly Property Scrollable As Scrollbar
            Set(ByVal value As Scrollbar)
                MyBase.Scrollable = value <> Scrollbar.Never
            End Set
        End Property

        Public Overloads Sub ExpandAll(ByVal type As ExpandAllType)
            ExpandAll()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

End Namespace
