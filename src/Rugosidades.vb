''' <summary>
''' Form that lets the user pick a pipe material and sends its roughness value to the L_Flow form.
''' On load it fills ListBox1 with nine material names and RUG with matching values at the same
''' indices. Selecting an item shows its value in Label2, and double-clicking or pressing Button1
''' copies it into L_Flow.Rugosidad and hides this form. The list order and the RUG order must stay
''' aligned, because the list index is used directly as the RUG index.
''' </summary>
Public Class Rugosidades
    ''' <summary>
    ''' Holds 41 slots (indices 0 to 40); load fills only 0 to 8, and the rest stay 0.
    ''' </summary>
    Public RUG(40) As Double



    Private Sub Rugosidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dato As String

        dato = "ESPAÑOL"

        ListBox1.Items.Clear()

        Select Case dato
            Case "ESPAÑOL"
                ListBox1.Items.Add("Acero")
                ListBox1.Items.Add("Acero Galvanizado")
                ListBox1.Items.Add("Acero Inoxidable")
                ListBox1.Items.Add("Cobre")
                ListBox1.Items.Add("Fundición")
                ListBox1.Items.Add("Hormigón")
                ListBox1.Items.Add("Polietileno")
                ListBox1.Items.Add("PVC")
                ListBox1.Items.Add("Vidrio")
                Me.Text = "Selección de Material"
            Case "INGLÉS"
                ListBox1.Items.Add("Steel")
                ListBox1.Items.Add("Galvanized Steel")
                ListBox1.Items.Add("Stainless Steel")
                ListBox1.Items.Add("Copper")
                ListBox1.Items.Add("Cast")
                ListBox1.Items.Add("Concrete")
                ListBox1.Items.Add("Polyethylene")
                ListBox1.Items.Add("PVC")
                ListBox1.Items.Add("Glass")
                Me.Text = "Material Selection"
        End Select

        ' q walks the indices in the same order as the material names added above, so RUG(i)
        ' belongs to list item i.
        Dim q As Integer = 0

        RUG(q) = 0.046       'ACERO
        q += 1
        RUG(q) = 0.15        'ACERO GALVANIZADO
        q += 1
        RUG(q) = 0.045       'ACERO INOXIDABLE
        q += 1
        RUG(q) = 0.0015      'COBRE
        q += 1
        RUG(q) = 0.26        'FUNDICION
        q += 1
        RUG(q) = 0.4         'HORMIGON
        q += 1
        RUG(q) = 0.001       'POLIETILENO
        q += 1
        RUG(q) = 0.005       'PVC
        q += 1
        RUG(q) = 0.0001      'VIDRIO
        q += 1

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Double-click reuses Button1's handler so both paths copy the value and hide the form the
        ' same way.
        Button1.PerformClick()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The Double is implicitly converted to text for the label.
        Label2.Text = RUG(ListBox1.SelectedIndex)
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no item selected, SelectedIndex is -1 and RUG(-1) raises, so control jumps to L0;
        ' the target field is left unchanged and the form still hides.
        On Error GoTo L0
        L_Flow.Rugosidad.Text = RUG(ListBox1.SelectedIndex)
        Me.Hide()
L0:
        Me.Hide()
    End Sub


End Class
