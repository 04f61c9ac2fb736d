''' <summary>
''' On load, fills eleven PLC configurations with three numbered placeholder tags each, then binds
''' the tags of configuration 1 to the grid as rows.
''' </summary>
Public Class Form1
    Structure PLCConfig
        Dim Tags() As TagStruct
    End Structure

    Structure TagStruct
        ''' <summary>
        ''' Declared as properties, not fields, so data binding can create a grid column for each.
        ''' </summary>
        Property Address As String
        Property Symbol As String
        Property Description As String
        Property Type As String
    End Structure
    Dim PLC(10) As PLCConfig
    Dim ActivePLC As Integer



    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillwithDefaults()
        ActivePLC = 1
        ' Must run after FillwithDefaults, because before that Tags is Nothing.
        DataGridView1.DataSource = PLC(ActivePLC).Tags
        DataGridView1.Update()
        DataGridView1.AutoResizeColumns()
    End Sub


    Sub FillwithDefaults()

        Dim i = 0
        Dim j = 0
        For i = 0 To 10
            ' An upper bound of 2 gives three tags, at indices 0 to 2.
            ReDim PLC(i).Tags(2)
            For j = 0 To 2
                PLC(i).Tags(j).Address = "Adresse" & j
                PLC(i).Tags(j).Symbol = "Symbol " & j
                PLC(i).Tags(j).Description = "Tag " & j
                PLC(i).Tags(j).Type = "Type " & j
            Next
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
