''' <summary>
''' The posts panel of the touch layout. Its buttons, labels and panel are parts that the window's
''' designer sets; the count shows in the panel's own label.
''' </summary>
Public Class NTSXXCOLB
    Inherits NTSXXCOLL

    Public cmdApri As NTSButton
    Public cmdNuovo As NTSButton
    Public lbCounter As NTSLabel
    Public lbPost As NTSLabel
    Public pnAll As NTSPanel
End Class
