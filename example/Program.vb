''' <summary>
''' Starts the application by running a TunnelPro.Connect form until it closes.
''' </summary>
Module Program
    Sub Main()
        System.Windows.Forms.Application.Run(New TunnelPro.Connect())
    End Sub
End Module
