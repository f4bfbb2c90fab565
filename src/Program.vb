''' <summary>
''' Runs Form1's message loop on an STA thread until the form closes.
''' </summary>
Module Program

    <STAThread()> _
    Public Sub Main()
        Application.Run(New Form1())
    End Sub

End Module
