''' <summary>
''' A drop-down list bound to a data source: DisplayMember is shown, SelectedValue gives the
''' ValueMember of the chosen row. Set DataSource, DisplayMember and ValueMember, then DataBind().
''' </summary>
Public Class ZalnoroComboBox
    Inherits UserControl

    Private WithEvents CmbList As New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList}

    Public Property DataSource As Object
    Public Property DisplayMember As String
    Public Property ValueMember As String
    ''' <summary>A text that the caller keeps with the box.</summary>
    Public Property NText As String

    Public Sub New()
        Controls.Add(CmbList)
    End Sub

    ''' <summary>Fills the list from DataSource, showing DisplayMember and giving ValueMember.</summary>
    Public Sub DataBind()
        CmbList.DataSource = Nothing
        CmbList.DisplayMember = DisplayMember
        CmbList.ValueMember = ValueMember
        CmbList.DataSource = DataSource
    End Sub

    Public Property SelectedValue As Object
        Get
            Return CmbList.SelectedValue
        End Get
        Set(value As Object)
            If value IsNot Nothing Then CmbList.SelectedValue = value
        End Set
    End Property

    Public Property SelectedIndex As Integer
        Get
            Return CmbList.SelectedIndex
        End Get
        Set(value As Integer)
            CmbList.SelectedIndex = value
        End Set
    End Property

    Public Property SelectedItem As Object
        Get
            Return CmbList.SelectedItem
        End Get
        Set(value As Object)
            CmbList.SelectedItem = value
        End Set
    End Property
End Class
