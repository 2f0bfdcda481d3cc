''' <summary>
''' Fills lstProcesses with each running process's name when the form loads.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One entry per process, so duplicate names appear repeatedly.
        For Each proc As Process In Process.GetProcesses()
            lstProcesses.Items.Add(proc.ProcessName)
        Next
    End Sub
End Class
