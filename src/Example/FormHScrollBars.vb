''' -----------------------------------------------------------------------------
''' <summary>
''' Displays the OPCControlsHScrollbar control
''' </summary>
''' -----------------------------------------------------------------------------
Public Class FormHScrollBars
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Every scroll bar and the pump button get their tag bindings only from InitializeComponent
    ''' below.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

End Class
