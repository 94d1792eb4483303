' Offers the project's regulators as a drop-down of id numbers, each bound to its resistance, and
' hands back the one the user picks in currentRegulator. The constructor first checks that
' SimData.Regulators at ITEM_NONE has a non-empty orifice_area, and _regulatorNull carries that
' result to Load. Only when the check passed does Load fill the combo box, reading resistance and
' uniques in step. OK maps the selected row index back through uniques and hides the dialog, so
' callers read currentRegulator after it is hidden.
Imports DevExpress.XtraEditors

Public Class dlgSuggestRegulator
    Dim _backingList As List(Of Integer)
    Dim _backingResistanceList As List(Of Double)
    Dim _backingOpeningList As List(Of Double)
    Dim _backingAreaList As List(Of Double)
    Dim _backingDensityList As List(Of Double)
    Dim _backingorificeArea As String
    Dim _regulatorNull As Boolean
    ''' <summary>
    ''' Holds the uniques entry of the row chosen with OK; Cancel leaves it unchanged, which is 0 on
    ''' a new instance.
    ''' </summary>
    Public currentRegulator As Integer

    ''' <summary>
    ''' The four lists are kept as the same instances the caller passed, not copies. Without uniques
    ''' the rows are numbered by their place in r, from 0. When the orifice_area check fails,
    ''' the dialog shows a message, is hidden and leaves its lists unset.
    ''' </summary>
    Public Sub New(ByRef r As List(Of Double), ByRef den As List(Of Double), ByRef area As List(Of Double), ByRef opening As List(Of Double), Optional ByRef uniques As List(Of Integer) = Nothing, Optional forAutoRegulator As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


        If Not String.IsNullOrEmpty(SimData.Regulators(vSimConst.ITEM_NONE).orifice_area) Then
            _regulatorNull = False

            lblIntro.Text = "Please select a regulator of specific orifice area to change." & vbNewLine & vbNewLine & "At the current openings, this resistance material would give a 50% reduction in velocity:"


            ' uniques must have at least r.Count entries, because the fill loop reads both lists
            ' by the same index up to r.Count - 1.
            Me.uniques = If(uniques, Enumerable.Range(0, r.Count).ToList())
            Me.resistance = r
            Me.opening = opening
            Me.area = area
            Me.density = den
        Else
            _regulatorNull = True
            MessageBox.Show("No ventilation regulators in project. Add one by first selecting the Resistances menu item Edit Ventilation Regulators and adding a regulator, then click OK. Then, re-run this command from the Resistances menu.")
            Me.Hide()
        End If

    End Sub


    ''' <summary>
    ''' Replaces the four backing lists with new lists copied item by item up to the resistance
    ''' count, so opening, area and density must be at least that long. If resistance is unset, all
    ''' four end up as empty lists.
    ''' </summary>
    Private Sub assignResorfaopen()
        ' The sources are captured in locals first because the properties read these same backing
        ' fields, which the next lines replace with new empty lists.
        Dim sourceResistance As List(Of Double) = resistance
        Dim sourceOpening As List(Of Double) = opening
        Dim sourceArea As List(Of Double) = area
        Dim sourceDensity As List(Of Double) = density

        _backingResistanceList = New List(Of Double)
        _backingOpeningList = New List(Of Double)
        _backingAreaList = New List(Of Double)
        _backingDensityList = New List(Of Double)

        If sourceResistance IsNot Nothing Then
            For i As Integer = 0 To sourceResistance.Count - 1

                _backingResistanceList.Add(sourceResistance.Item(i))
                _backingOpeningList.Add(sourceOpening.Item(i))
                _backingAreaList.Add(sourceArea.Item(i))
                _backingDensityList.Add(sourceDensity.Item(i))

            Next
        End If
    End Sub


    'Fill in combo box for regulator
    Private Sub fillOrifaceAreaCombobox()
        Dim tbUnit As New DataTable

        tbUnit.Columns.Add("a", GetType([String]))
        tbUnit.Columns.Add("1", GetType([String]))

        ' Chr(160) is a non-breaking space, so the id column's header looks blank.
        tbUnit.Columns("a").Caption = Chr(160)
        tbUnit.Columns("1").Caption = "Enter no." + vbCrLf + "or name"

        For i As Integer = 0 To resistance.Count - 1
            Dim row As DataRow
            row = tbUnit.NewRow()
            ' The id is shown with one decimal, so 7 displays as 7.0. The resistance becomes the
            ' bound value in scientific form, so 0.01234 becomes 1.23E-02.
            row("a") = (uniques.Item(i)).ToString("#0.0")
            row("1") = (resistance.Item(i)).ToString("#0.00E+00")
            tbUnit.Rows.Add(row)
        Next

        Me.cmbRegulator.disProperty = True
        Me.cmbRegulator.ValueMember = "1"
        Me.cmbRegulator.DisplayMember = "a"

        Me.cmbRegulator.DataSource = tbUnit
        ' A first row is selected only when the table has rows.
        If tbUnit.Rows.Count > 0 Then
            Me.cmbRegulator.SelectedIndex = 0
        End If
        Me.cmbRegulator.disProperty = False
    End Sub


    Public Property uniques As List(Of Integer)
        Get
            Return _backingList
        End Get
        Set(ByVal value As List(Of Integer))
            _backingList = value
        End Set
    End Property

    Public Property resistance As List(Of Double)
        Get
            Return _backingResistanceList
        End Get
        Set(ByVal value As List(Of Double))
            _backingResistanceList = value
        End Set
    End Property

    Public Property opening As List(Of Double)
        Get
            Return _backingOpeningList
        End Get
        Set(ByVal value As List(Of Double))
            _backingOpeningList = value
        End Set
    End Property

    Public Property area As List(Of Double)
        Get
            Return _backingAreaList
        End Get
        Set(ByVal value As List(Of Double))
            _backingAreaList = value
        End Set
    End Property

    Public Property density As List(Of Double)
        Get
            Return _backingDensityList
        End Get
        Set(ByVal value As List(Of Double))
            _backingDensityList = value
        End Set
    End Property

    Public Property orificeArea As String
        Get
            Return _backingorificeArea
        End Get
        Set(ByVal value As String)
            _backingorificeArea = value
        End Set
    End Property

    Private Sub dlgSuggestRegulator_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Filling is skipped when the check failed, because resistance is then unset and the fill
        ' loop reads its Count.
        If Not _regulatorNull Then
            fillOrifaceAreaCombobox()
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' The rows are filled in step with uniques, so the chosen row's entry is the regulator.
        currentRegulator = uniques.Item(cmbRegulator.SelectedIndex)
        Me.Hide()

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Hides without changing currentRegulator, leaving the value from any earlier OK.
        Me.Hide()
    End Sub
End Class
