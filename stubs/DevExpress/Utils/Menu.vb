' Stand-in for the component library: the menu items a grid's popup-menu handler adds, written from
' those callers. The grid shows them as a context menu.
Namespace DevExpress.Utils.Menu

    Public Class DXMenuItem
        Public Sub New()
        End Sub

        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            If click IsNot Nothing Then AddHandler Me.Click, click
        End Sub

        Public Property Caption As String
        Public Event Click As EventHandler

        ''' <summary>Runs the item's Click handlers, as choosing it in the shown menu does.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class DXSubMenuItem
        Inherits DXMenuItem
        Public ReadOnly Property Items As New List(Of DXMenuItem)

        ''' <summary>A context menu strip holding the items (sub menus nested).</summary>
        Friend Function CreateStrip() As System.Windows.Forms.ContextMenuStrip
            Dim strip As New System.Windows.Forms.ContextMenuStrip()
            For Each item In Items
                strip.Items.Add(CreateToolItem(item))
            Next
            Return strip
        End Function

        Private Shared Function CreateToolItem(item As DXMenuItem) As System.Windows.Forms.ToolStripMenuItem
            Dim ti As New System.Windows.Forms.ToolStripMenuItem(item.Caption)
            Dim sub_ = TryCast(item, DXSubMenuItem)
            If sub_ IsNot Nothing Then
                For Each child In sub_.Items
                    ti.DropDownItems.Add(CreateToolItem(child))
                Next
            Else
                AddHandler ti.Click, Sub() item.PerformClick()
            End If
            Return ti
        End Function
    End Class

End Namespace
