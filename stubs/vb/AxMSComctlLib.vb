' Stand-in for the wrappers of the Windows common controls ActiveX (AxMSComctlLib), which cannot be
' had here: ActiveX is not hosted on this platform. Each control hands on to its WinForms twin, with
' only the members that SrvApi's Form1 calls.
Namespace AxMSComctlLib

    Public Class AxListView
        Inherits ListView
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State
        Public ReadOnly Property ColumnHeaders As ColumnHeaderList
        Public ReadOnly Property ListItems As ListItemList

        Public Sub New()
            View = System.Windows.Forms.View.Details
            ColumnHeaders = New ColumnHeaderList(Me)
            ListItems = New ListItemList(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class ColumnHeaderList
            Private ReadOnly m_Owner As ListView

            Friend Sub New(ByVal Owner As ListView)
                m_Owner = Owner
            End Sub

            Public Sub Clear()
                m_Owner.Columns.Clear()
            End Sub

            ' Index is 1-based and Width is in twips, as the ActiveX control took them.
            Public Function Add(Optional ByVal Index As Object = Nothing, Optional ByVal Key As Object = Nothing, Optional ByVal Text As Object = Nothing, Optional ByVal Width As Object = Nothing) As ColumnHeader
                Dim Column As New ColumnHeader()
                Column.Name = CStr(Key)
                Column.Text = CStr(Text)
                If Width IsNot Nothing Then
                    ' 1440 twips an inch, 96 pixels an inch.
                    Column.Width = CInt(CSng(Width) * 96 / 1440)
                End If
                If Index Is Nothing Then
                    m_Owner.Columns.Add(Column)
                Else
                    m_Owner.Columns.Insert(CInt(Index) - 1, Column)
                End If
                Return Column
            End Function
        End Class

        Public Class ListItemList
            Private ReadOnly m_Owner As ListView

            Friend Sub New(ByVal Owner As ListView)
                m_Owner = Owner
            End Sub

            ' Index is 1-based: 1 puts the new item at the top.
            Public Function Add(Optional ByVal Index As Object = Nothing) As ListViewItem
                Dim Item As New ListViewItem()
                If Index Is Nothing Then
                    Return m_Owner.Items.Add(Item)
                End If
                Return m_Owner.Items.Insert(CInt(Index) - 1, Item)
            End Function
        End Class
    End Class

    Public Class AxProgressBar
        Inherits ProgressBar
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Property Min As Integer
            Get
                Return Minimum
            End Get
            Set(ByVal Value As Integer)
                Minimum = Value
            End Set
        End Property

        Public Property Max As Integer
            Get
                Return Maximum
            End Get
            Set(ByVal Value As Integer)
                Maximum = Value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
