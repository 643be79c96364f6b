' Declares the form's Button fields as public WithEvents members, so event handlers in any part of
' this partial class can bind to them with Handles clauses.
Option Strict Off
Option Explicit On

Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is Nothing until assigned, and assigning a new button moves any Handles-bound
    ''' handlers from the old button to the new one.
    ''' </summary>
    Public WithEvents NewGame_btn As System.Windows.Forms.Button
    Public WithEvents SaveGame_btn As System.Windows.Forms.Button
    Public WithEvents BuildWall_btn As System.Windows.Forms.Button
    Public WithEvents WallRoll_btn As System.Windows.Forms.Button

    Public WithEvents PASS_btn As System.Windows.Forms.Button
    Public WithEvents QuitGame_btn As System.Windows.Forms.Button
    Public WithEvents Options_btn As System.Windows.Forms.Button
    Public WithEvents Print_btn As System.Windows.Forms.Button
    Public WithEvents Help_btn As System.Windows.Forms.Button
    Public WithEvents SetUp_btn As System.Windows.Forms.Button
    Public WithEvents RollDone_btn As System.Windows.Forms.Button
End Class
