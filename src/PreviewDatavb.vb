' Lists the companies that the user chosen in Form1's CboUsuario may access and, once one is
' picked, opens the view named by the constructor argument. The constructor stores that view name,
' Load fills the grid, and a single click saves the row's IdBusiness into My.Settings.IdEmpresa. A
' double click or the menu item stores the same value and then calls SetOptionView. SetOptionView
' loads a new control into the shared Container form and hides this form.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Public Class PreviewDatavb
    Inherits Form
    Dim dt1 As New DataTable
    Dim dt As New DataTable
    Dim _data As New My_Data
    Public filtro As String
    Public vienede As String
    Public FromForm As String
    ''' <summary>
    ''' Set only by the constructor; SetOptionView compares it with fixed names such as "Clientes"
    ''' or "Facturas".
    ''' </summary>
    Private _OptionView As String
    Public Sub New(ViewForm As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _OptionView = ViewForm
    End Sub
    Private Sub PreviewDatavb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Single quotes in the user value are doubled before concatenation, so O'Neil becomes
        ' 'O''Neil' inside the SQL literal.
        dt1 = _data.Conect.SQLDataTable("select IdBusiness,Empresa=B.ShortName
                                                from AccesoEmpresa AE
	                                                join Users U
		                                                on AE.Users=u.Users
	                                                join Business B
		                                                on AE.IdBusiness=B.ID
                                                where U.Users='" & Convert.ToString(Form1.CboUsuario.SelectedValue).Replace("'", "''") & "'")
        DataGridView1.DataSource = dt1
        ' Column 0 is IdBusiness. It stays hidden but is still read through Cells(0) by the click
        ' handlers and the menu item.
        DataGridView1.Columns(0).Visible = False

    End Sub


    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click


        ' IdEmpresa comes from the highlighted row of this list (a click makes it current), not
        ' from a value saved earlier.
        If DataGridView1.CurrentRow Is Nothing Then Return
        My.Settings.IdEmpresa = DataGridView1.CurrentRow.Cells(0).Value.ToString
        SetOptionView()


    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Try
            ' Header clicks give RowIndex -1, so Rows(-1) throws and the empty Catch skips saving.
            ' A cell whose Value is Nothing also throws at ToString and is skipped the same way.
            Dim ira As Integer = e.RowIndex
            Dim selectedRow As DataGridViewRow = DataGridView1.Rows(ira)
            My.Settings.IdEmpresa = selectedRow.Cells(0).Value.ToString
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Saves IdEmpresa the same way as a single click, then opens the view. Any exception raised by
    ''' SetOptionView is also caught and ignored here.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim ira As Integer = e.RowIndex
            Dim selectedRow As DataGridViewRow = DataGridView1.Rows(ira)
            My.Settings.IdEmpresa = selectedRow.Cells(0).Value.ToString
            My.Settings.Save()
            SetOptionView()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each branch creates a fresh control, sizes Container to it, loads it with
    ''' AbrirControlUserInPanel, centres Container and shows it. If the name matches no branch, no
    ''' view opens, but this form is still hidden.
    ''' </summary>
    Public Sub SetOptionView()

        If _OptionView = "Clientes" Then
            Dim Customer As New ViewAllClient
            My.Forms.Container.Width = Customer.Width
            My.Forms.Container.Height = Customer.Height
            My.Forms.Container.AbrirControlUserInPanel(Customer)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()


        ElseIf _OptionView = "Facturas" Then
            Dim view1 As New ListViewQuotation1
            ' The three ListViewQuotation1 branches differ only in _Type: Facturas sets 1,
            ' Cotizacion 0, FAnuladas 2.
            view1._Type = 1
            My.Forms.Container.Width = view1.Width
            My.Forms.Container.Height = view1.Height
            My.Forms.Container.AbrirControlUserInPanel(view1)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()
        ElseIf _OptionView = "Cotizacion" Then
            Dim view1 As New ListViewQuotation1
            view1._Type = 0
            My.Forms.Container.Width = view1.Width
            My.Forms.Container.Height = view1.Height
            My.Forms.Container.AbrirControlUserInPanel(view1)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()
        ElseIf _OptionView = "FAnuladas" Then
            Dim view1 As New ListViewQuotation1
            view1._Type = 2
            My.Forms.Container.Width = view1.Width
            My.Forms.Container.Height = view1.Height
            My.Forms.Container.AbrirControlUserInPanel(view1)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()
        ElseIf _OptionView = "FDevoluciones" Then
            Dim view1 As New ViewAllDevolution
            My.Forms.Container.Width = view1.Width
            My.Forms.Container.Height = view1.Height

            My.Forms.Container.AbrirControlUserInPanel(view1)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()


        ElseIf _OptionView = "VerInventario" Then

            Dim view1 As New ObjectQuery

            My.Forms.Container.Width = view1.Width
            My.Forms.Container.Height = view1.Height
            My.Forms.Container.AbrirControlUserInPanel(view1)
            My.Forms.Container.StartPosition = FormStartPosition.CenterScreen
            My.Forms.Container.Show()

        End If
        ' Hide rather than Close, so this instance and its grid stay alive after the view opens.
        Me.Hide()

    End Sub

End Class
