Imports System.Windows.Forms
Imports System.Drawing

''' <summary>
''' Represents a Numeric column in a DataGridView. 
''' </summary>
Public Class NumericColumn
    Inherits DataGridViewColumn

    Public Sub New()
        ' Passing a NumericTextCell as the template makes every new cell in this column use the
        ' numeric editor.
        MyBase.New(New NumericTextCell())
    End Sub
    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            If value IsNot Nothing AndAlso _
             Not GetType(NumericTextCell).IsAssignableFrom(value.[GetType]()) Then
                Throw New InvalidCastException("Must be a Number")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
End Class
 
''' <summary>
''' Represents a Numeric cell in a DataGridView column 
''' </summary>
Public Class NumericTextCell
    Inherits DataGridViewTextBoxCell

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Set the value of the underlying edit control. 
    ''' </summary>
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, _
                    ByVal initialFormattedValue As Object, _
                    ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        ' Any exception, including a failed cast when another editing control is hosted, is
        ' swallowed and the base initialization stands.
        Try
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

            Dim dataGridViewEditingControl As TextNumericEditingControl = _
             DirectCast(DataGridView.EditingControl, TextNumericEditingControl)
            ' Replaces the formatted text the base call set with the raw cell value.
            dataGridViewEditingControl.Text = CStr(Me.Value)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Return the type of the underlying edit control. 
    ''' </summary>
    Public Overrides ReadOnly Property EditType() As System.Type
        Get
            Return GetType(TextNumericEditingControl)
        End Get
    End Property

    ''' <summary>
    ''' Return the runtime type of the value of the cell(string). 
    ''' </summary>
    Public Overrides ReadOnly Property ValueType() As System.Type
        Get
            ' Values stay strings, so input such as "007" keeps its leading zeros and is never
            ' parsed to a number.
            Return GetType(String)
        End Get

    End Property

    ''' <summary>
    ''' Return a default value for a new row. 
    ''' </summary>
    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' New rows start with an empty string rather than Nothing.
            Return ""
        End Get
    End Property

End Class
 
''' <summary>
''' Represents a Numeric editing control for a column 
''' </summary>
Friend Class TextNumericEditingControl
    Inherits TextBox
    Implements IDataGridViewEditingControl
    Dim dataGridViewControl As DataGridView
    Dim valueIsChanged As Boolean = False
    Dim rowIndexNum As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Property which gets or sets the formatted value of the cell. 
    ''' </summary>
    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            ' The committed value is the text exactly as typed, with no trimming or parsing.
            Return Me.Text
        End Get
        Set(ByVal value As Object)
            ' Non-string values are ignored and leave the current text unchanged.
            If TypeOf value Is String Then
                Me.Text = CStr(value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Get the value of the cell – called by the grid control. 
    ''' </summary>
    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Me.Text
    End Function

    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1062:ValidateArgumentsOfPublicMethods")> _
    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        ' Only font and colors are copied; alignment, padding and wrap settings from the cell
        ' style are not applied.
        Me.Font = dataGridViewCellStyle.Font
        Me.ForeColor = dataGridViewCellStyle.ForeColor
        Me.BackColor = dataGridViewCellStyle.BackColor
    End Sub

    ''' <summary>
    ''' Property which gets or sets the index of the row containing the cell. 
    ''' </summary>
    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return rowIndexNum
        End Get
        Set(ByVal value As Integer)
            rowIndexNum = value
        End Set
    End Property

    ''' <summary>
    ''' Indicate whether the editing control needs to process the supplied key.
    ''' </summary>
    Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        ' Masking drops modifier bits, so the keypad Decimal key with Shift or Ctrl still matches;
        ' the caret keys move inside the text, and all other keys are left to the grid.
        Select Case (key And Keys.KeyCode)
            Case Keys.Decimal, Keys.Left, Keys.Right, Keys.Home, Keys.End
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Prepare the editing control for editing, selects all the existing text. 
    ''' </summary>
    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
    End Sub

    ''' <summary>
    ''' Gets a value indicating whether the control needs a repositioning 
    ''' when its value is changed.
    ''' </summary>
    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            ' The control keeps its size and position as the text changes.
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Property which stores a reference to the containing DataGridView. 
    ''' </summary>
    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return dataGridViewControl
        End Get
        Set(ByVal value As DataGridView)
            dataGridViewControl = value
        End Set
    End Property
    ''' <summary>
    ''' Property which gets or sets whether the value of the editing 
    ''' control has changed or not.
    ''' </summary>
    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return valueIsChanged
        End Get
        Set(ByVal value As Boolean)
            valueIsChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Property which returns the cursor used when the mouse pointer 
    ''' is located over the EditingPanel part of the cell.
    ''' </summary>
    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            ' Shows the text box's own cursor over the editing panel.
            Return MyBase.Cursor
        End Get
    End Property
    ''' <summary>
    ''' Notify the dataGridView that the value of the control has changed 
    ''' (by calling DataGridView.NotifyCurrentCellDirty )
    ''' When the control’s Text property changes
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1062:ValidateArgumentsOfPublicMethods")> _
    Protected Overrides Sub OnTextChanged(ByVal eventargs As EventArgs)
        ' Set before notifying so the grid sees a change when it asks.
        valueIsChanged = True
        ' Marking the cell dirty lets the grid commit the edit; the grid reference must be set
        ' before any text change, or this throws.
        Me.EditingControlDataGridView.NotifyCurrentCellDirty(True)
        MyBase.OnTextChanged(eventargs)
    End Sub

    '''' <summary>
    '''' Ensures that only numeric characters and decimal separators can be 
    '''' entered in this textbox. 
    '''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1062:ValidateArgumentsOfPublicMethods")> _
    Private Sub TextNumericEditingControl_KeyPress(ByVal sender As Object, _
      ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        'Ensures that only numeric characters in this textbox. 
        e.Handled = Not ((IsNumeric(e.KeyChar) Or (e.KeyChar = "." And _
                                                   (InStr(sender.Text, ".") = 0))))

        ' Backspace is neither a digit nor a dot, so it is let through after the check above.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

End Class
