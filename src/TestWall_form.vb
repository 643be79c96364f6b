' Declares a Windows Forms window whose fields are Label controls named disc with a numeric
' suffix, plus a private integer array whose highest index is 144. The constructor calls
' InitializeComponent before anything else. The Dispose override releases the components container
' only during explicit disposal, then always hands off to the base Form. The labels are declared
' WithEvents so that Handles clauses in this class can bind to their events, and Friend so other
' code in the same assembly can reach them directly.
Option Strict On
Imports System.Windows.Forms

Partial Public Class TestWall_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so that the label fields are assigned before any other setup
    ''' code in the constructor could read them; until then every disc field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. When it is False, the call comes
        ' from finalization, where other managed objects may already be finalized, so the
        ' container is left alone.
        If disposing Then
            ' components stays Nothing if no component was ever placed in the container, so this
            ' check avoids a NullReferenceException on forms without such components.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether disposing is True or False, so the Form's own handle and
        ' child controls are always released. It comes after the container is disposed so the form
        ' is torn down last.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Designer requires this procedure
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' The declaration order does not follow the numeric suffixes, and the series has gaps; for
    ''' example, nothing from disc94 through disc103 is declared. Suffixes below 10 are zero-padded
    ''' to two digits, so a name built as "disc" &amp; n.ToString("00") yields disc01 for 1 and
    ''' disc144 for 144. Any lookup by such a name must allow for numbers that have no label.
    ''' </summary>
    Friend WithEvents disc78 As System.Windows.Forms.Label
    Friend WithEvents disc77 As System.Windows.Forms.Label
    Friend WithEvents disc76 As System.Windows.Forms.Label
    Friend WithEvents disc75 As System.Windows.Forms.Label
    Friend WithEvents disc74 As System.Windows.Forms.Label
    Friend WithEvents disc73 As System.Windows.Forms.Label
    Friend WithEvents disc72 As System.Windows.Forms.Label
    Friend WithEvents disc71 As System.Windows.Forms.Label
    Friend WithEvents disc70 As System.Windows.Forms.Label
    Friend WithEvents disc69 As System.Windows.Forms.Label
    Friend WithEvents disc68 As System.Windows.Forms.Label
    Friend WithEvents disc67 As System.Windows.Forms.Label
    Friend WithEvents disc66 As System.Windows.Forms.Label
    Friend WithEvents disc65 As System.Windows.Forms.Label
    Friend WithEvents disc64 As System.Windows.Forms.Label
    Friend WithEvents disc63 As System.Windows.Forms.Label
    Friend WithEvents disc62 As System.Windows.Forms.Label
    Friend WithEvents disc61 As System.Windows.Forms.Label
    Friend WithEvents disc60 As System.Windows.Forms.Label
    Friend WithEvents disc59 As System.Windows.Forms.Label
    Friend WithEvents disc58 As System.Windows.Forms.Label
    Friend WithEvents disc57 As System.Windows.Forms.Label
    Friend WithEvents disc56 As System.Windows.Forms.Label
    Friend WithEvents disc55 As System.Windows.Forms.Label
    Friend WithEvents disc54 As System.Windows.Forms.Label
    Friend WithEvents disc14 As System.Windows.Forms.Label
    Friend WithEvents disc32 As System.Windows.Forms.Label
    Friend WithEvents disc51 As System.Windows.Forms.Label
    Friend WithEvents disc30 As System.Windows.Forms.Label
    Friend WithEvents disc52 As System.Windows.Forms.Label
    Friend WithEvents disc31 As System.Windows.Forms.Label
    Friend WithEvents disc34 As System.Windows.Forms.Label
    Friend WithEvents disc50 As System.Windows.Forms.Label
    Friend WithEvents disc53 As System.Windows.Forms.Label
    Friend WithEvents disc29 As System.Windows.Forms.Label
    Friend WithEvents disc35 As System.Windows.Forms.Label
    Friend WithEvents disc49 As System.Windows.Forms.Label
    Friend WithEvents disc28 As System.Windows.Forms.Label
    Friend WithEvents disc48 As System.Windows.Forms.Label
    Friend WithEvents disc36 As System.Windows.Forms.Label
    Friend WithEvents disc27 As System.Windows.Forms.Label
    Friend WithEvents disc47 As System.Windows.Forms.Label
    Friend WithEvents disc26 As System.Windows.Forms.Label
    Friend WithEvents disc37 As System.Windows.Forms.Label
    Friend WithEvents disc46 As System.Windows.Forms.Label
    Friend WithEvents disc104 As System.Windows.Forms.Label
    Friend WithEvents disc132 As System.Windows.Forms.Label
    Friend WithEvents disc25 As System.Windows.Forms.Label
    Friend WithEvents disc133 As System.Windows.Forms.Label
    Friend WithEvents disc134 As System.Windows.Forms.Label
    Friend WithEvents disc135 As System.Windows.Forms.Label
    Friend WithEvents disc136 As System.Windows.Forms.Label
    Friend WithEvents disc45 As System.Windows.Forms.Label
    Friend WithEvents disc38 As System.Windows.Forms.Label
    Friend WithEvents disc137 As System.Windows.Forms.Label
    Friend WithEvents disc138 As System.Windows.Forms.Label
    Friend WithEvents disc139 As System.Windows.Forms.Label
    Friend WithEvents disc140 As System.Windows.Forms.Label
    Friend WithEvents disc141 As System.Windows.Forms.Label
    Friend WithEvents disc142 As System.Windows.Forms.Label
    Friend WithEvents disc24 As System.Windows.Forms.Label
    Friend WithEvents disc143 As System.Windows.Forms.Label
    Friend WithEvents disc144 As System.Windows.Forms.Label
    Friend WithEvents disc106 As System.Windows.Forms.Label
    Friend WithEvents disc44 As System.Windows.Forms.Label
    Friend WithEvents disc118 As System.Windows.Forms.Label
    Friend WithEvents disc119 As System.Windows.Forms.Label
    Friend WithEvents disc131 As System.Windows.Forms.Label
    Friend WithEvents disc39 As System.Windows.Forms.Label
    Friend WithEvents disc80 As System.Windows.Forms.Label
    Friend WithEvents disc81 As System.Windows.Forms.Label
    Friend WithEvents disc82 As System.Windows.Forms.Label
    Friend WithEvents disc83 As System.Windows.Forms.Label
    Friend WithEvents disc23 As System.Windows.Forms.Label
    Friend WithEvents disc84 As System.Windows.Forms.Label
    Friend WithEvents disc85 As System.Windows.Forms.Label
    Friend WithEvents disc86 As System.Windows.Forms.Label
    Friend WithEvents disc43 As System.Windows.Forms.Label
    Friend WithEvents disc87 As System.Windows.Forms.Label
    Friend WithEvents disc88 As System.Windows.Forms.Label
    Friend WithEvents disc89 As System.Windows.Forms.Label
    Friend WithEvents disc90 As System.Windows.Forms.Label
    Friend WithEvents disc91 As System.Windows.Forms.Label
    Friend WithEvents disc40 As System.Windows.Forms.Label
    Friend WithEvents disc92 As System.Windows.Forms.Label
    Friend WithEvents disc93 As System.Windows.Forms.Label
    Friend WithEvents disc22 As System.Windows.Forms.Label
    Friend WithEvents disc105 As System.Windows.Forms.Label
    Friend WithEvents disc79 As System.Windows.Forms.Label
    Friend WithEvents disc42 As System.Windows.Forms.Label
    Friend WithEvents disc21 As System.Windows.Forms.Label
    Friend WithEvents disc20 As System.Windows.Forms.Label
    Friend WithEvents disc19 As System.Windows.Forms.Label
    Friend WithEvents disc18 As System.Windows.Forms.Label
    Friend WithEvents disc17 As System.Windows.Forms.Label
    Friend WithEvents disc16 As System.Windows.Forms.Label
    Friend WithEvents disc15 As System.Windows.Forms.Label
    Friend WithEvents disc13 As System.Windows.Forms.Label
    Friend WithEvents disc12 As System.Windows.Forms.Label
    Friend WithEvents disc11 As System.Windows.Forms.Label
    Friend WithEvents disc10 As System.Windows.Forms.Label
    Friend WithEvents disc09 As System.Windows.Forms.Label
    Friend WithEvents disc41 As System.Windows.Forms.Label
    Friend WithEvents disc08 As System.Windows.Forms.Label
    Friend WithEvents disc07 As System.Windows.Forms.Label
    Friend WithEvents disc06 As System.Windows.Forms.Label
    Friend WithEvents disc05 As System.Windows.Forms.Label
    Friend WithEvents disc04 As System.Windows.Forms.Label
    Friend WithEvents disc03 As System.Windows.Forms.Label
    Friend WithEvents disc02 As System.Windows.Forms.Label
    Friend WithEvents disc01 As System.Windows.Forms.Label
    Friend WithEvents disc33 As System.Windows.Forms.Label

#Region "Additional Declarations"

    ''' <summary>
    ''' A Visual Basic array bound gives the upper index, so TempWall(144) holds 145 Integers at
    ''' indexes 0 through 144, all starting at zero. Index 144 lines up with the largest label
    ''' suffix, disc144, while index 0 has no matching label because no disc00 is declared.
    ''' </summary>
    Private TempWall(144) As Integer


#End Region

End Class
