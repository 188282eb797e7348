' Stand-in for the MSFlexGrid ActiveX control (AxMSFlexGridLib.AxMSFlexGrid), which can't be had
' here: a DataGridView with only the members that frmMain uses. Grid row 0 is the fixed title row
' and shows as the column headers; rows 1 and on are the DataGridView's rows 0 and on.
Imports System.Drawing
Imports System.Windows.Forms

Namespace MSFlexGridLib
    Public Enum FillStyleSettings
        flexFillSingle = 0
        flexFillRepeat = 1
    End Enum
End Namespace

Namespace AxMSFlexGridLib
    Public Class AxMSFlexGrid
        Inherits DataGridView

        ''' <summary>Raised when the user clicks a cell; RowSel then holds its row.</summary>
        Public Event ClickEvent As EventHandler

        Public Property OcxState As AxHost.State
        Public Property Row As Integer
        Public Property Col As Integer
        Public Property RowSel As Integer
        ' Formatting goes to the cell at Row and Col alone, as it does with a one-cell selection.
        Public Property FillStyle As MSFlexGridLib.FillStyleSettings

        Public Sub New()
            ' The form's saved control state held its five columns; none is stored here.
            ColumnCount = 5
            RowHeadersVisible = False
            AllowUserToAddRows = False
            [ReadOnly] = True
        End Sub

        Public Shadows Property Rows As Integer
            Get
                Return MyBase.Rows.Count + 1
            End Get
            Set(ByVal value As Integer)
                Do While MyBase.Rows.Count > value - 1
                    MyBase.Rows.RemoveAt(MyBase.Rows.Count - 1)
                Loop
                If MyBase.Rows.Count < value - 1 Then MyBase.Rows.Add(value - 1 - MyBase.Rows.Count)
            End Set
        End Property

        Public ReadOnly Property Cols As Integer
            Get
                Return ColumnCount
            End Get
        End Property

        Public Sub set_ColWidth(ByVal col As Integer, ByVal twips As Integer)
            Columns(col).Width = Math.Max(twips \ 15, 2)
        End Sub

        Public Sub set_TextMatrix(ByVal row As Integer, ByVal col As Integer, ByVal text As String)
            If row = 0 Then Columns(col).HeaderText = text Else MyBase.Rows(row - 1).Cells(col).Value = text
        End Sub

        Public Function get_TextMatrix(ByVal row As Integer, ByVal col As Integer) As String
            If row = 0 Then Return Columns(col).HeaderText
            Return CStr(MyBase.Rows(row - 1).Cells(col).Value)
        End Function

        Private ReadOnly Property CurrentStyle As DataGridViewCellStyle
            Get
                Return MyBase.Rows(Row - 1).Cells(Col).Style
            End Get
        End Property

        Public WriteOnly Property CellForeColor As Color
            Set(ByVal value As Color)
                CurrentStyle.ForeColor = value
            End Set
        End Property

        Public WriteOnly Property CellBackColor As Color
            Set(ByVal value As Color)
                CurrentStyle.BackColor = value
            End Set
        End Property

        Public WriteOnly Property CellFontBold As Boolean
            Set(ByVal value As Boolean)
                CurrentStyle.Font = New Font(Font, If(value, FontStyle.Bold, FontStyle.Regular))
            End Set
        End Property

        Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellClick(e)
            RowSel = e.RowIndex + 1
            RaiseEvent ClickEvent(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
