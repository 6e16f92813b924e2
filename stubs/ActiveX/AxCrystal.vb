' Stands in for the Crystal Reports ActiveX (CRYSTL32.OCX): its type library Crystal and its .NET wrapper
' AxCrystal.AxCrystalReport. The report engine is not to be had here: the control keeps the settings it is given,
' and printing (Action = 1) renders nothing and reports no error (LastErrorString stays ""). Not shown at run time,
' like the control; OcxState is accepted and ignored.
Namespace Crystal
    Public Enum WindowBorderStyleConstants
        crptSizable = 2
    End Enum
End Namespace

Namespace AxCrystal

    Public Class AxCrystalReport
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property WindowLeft As Integer
        Public Property WindowTop As Integer
        Public Property WindowWidth As Integer
        Public Property WindowHeight As Integer
        Public Property WindowTitle As String
        Public Property WindowBorderStyle As Crystal.WindowBorderStyleConstants
        Public Property WindowParentHandle As Integer
        Public Property CopiesToPrinter As Integer
        Public Property Destination As Integer
        Public Property SelectionFormula As String
        Public Property ReportFileName As String
        Public Property Connect As String
        Public Property Action As Integer
        Public ReadOnly Property LastErrorString As String = ""

        Public Sub New()
            Visible = False
        End Sub

        Public Sub RetrieveDataFiles()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
