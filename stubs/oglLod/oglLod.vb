' Stand-in for oglLod.exe, the outside 3-D model viewer (a renderer) that FlightModelManager starts
' from its own folder: it renders nothing and shows the arguments it was started with (the model's
' LOD number, then the objects folder).
Friend Module Viewer
    <STAThread>
    Friend Sub Main(ByVal args() As String)
        Dim frm As New Form With {.Text = "oglLod (stand-in)", .Width = 480, .Height = 140}
        frm.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "Arguments: " & String.Join(" ", args)})
        Application.Run(frm)
    End Sub
End Module
