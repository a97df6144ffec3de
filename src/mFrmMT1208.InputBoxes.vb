Option Explicit On

Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

#Region " フォーム変数定義 "
    ''' <summary>
    ''' Input boxes are Private, so only code in this class, across all its partial files, can reach
    ''' them. Labels and panels are Friend and visible to the whole assembly.
    ''' </summary>
    Private WithEvents txtCD As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Declared WithEvents so that any method with a Handles clause on this field, in any partial
    ''' file of the class, is attached to whichever instance is assigned to it. Assigning a new
    ''' instance detaches those handlers from the old box and attaches them to the new one.
    ''' </summary>
    Private WithEvents txtNM As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The SI boxes are not declared in numeric order: SI6 comes before SI5, SI15 before SI14, and
    ''' SI41 sits between SI36 and SI37. Declaration order sets neither tab order nor layout, so
    ''' find a box by its name, not by its place in this list.
    ''' </summary>
    Private WithEvents txtSI6 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI5 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI7 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI8 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI9 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI10 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI11 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI12 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI15 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI14 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI13 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI21 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI22 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI23 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI24 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI25 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI26 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI27 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI28 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI29 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' This is the only box here whose name carries a second number after an underscore. Use the
    ''' name exactly as it stands in Handles clauses and references.
    ''' </summary>
    Private WithEvents txtSI30_11 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI31 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI32 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI33 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI34 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI35 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI36 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI41 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI37 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI42 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI38 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI43 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI39 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI40 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI44 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI45 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI46 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI51 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI47 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI52 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI48 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI53 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI49 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' None of these fields is created with New, so each one stays Nothing until an instance is
    ''' assigned. Touching a box before then raises a NullReferenceException.
    ''' </summary>
    Private WithEvents txtSI50 As NnsTextBox.NnsTextBox
#End Region
#End Region
End Class
