' Applies an optional colour theme to Windows Forms controls, chosen by the DESIGN entry read
' through settings. The constructor picks ForeColor, BackColor and BackColor2 once: HELL gives
' dark text on light gray with light blue as the second colour, and anything else keeps light text
' on dark gray. Each Style method first checks UseDesign and leaves the control untouched unless
' DESIGN is HELL or DUNKEL, so a missing or other value keeps the default look.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports IntraSell_DLL

Public Module ModuleStyle
    Public settings As New ClassSettings

    Public Font As New Font("Century Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 0)

    Public WHITE As Color = System.Drawing.Color.White
    Public GRAY_LIGHT As Color = Color.FromArgb(225, 230, 232)
    Public GRAY_MEDIUM As Color = Color.FromArgb(78, 76, 77)
    Public GRAY_DARK As Color = Color.FromArgb(45, 43, 44)
    Public BLUE_SEA As Color = Color.FromArgb(24, 177, 230)
    Public BLUE_CLOUD As Color = Color.FromArgb(177, 212, 224)

    Public ButtonBackcolor As Color = Color.FromArgb(253, 253, 253)

    Public ForeColor As Color = GRAY_LIGHT
    Public BackColor As Color = GRAY_DARK
    Public BackColor2 As Color = GRAY_MEDIUM

    ''' <summary>
    ''' Runs once when the module is first used. A later change to DESIGN therefore keeps the chosen
    ''' colours, although UseDesign re-reads the setting on every call.
    ''' </summary>
    Sub New()
        If UseDesignHell() Then
            ForeColor = GRAY_DARK
            BackColor = GRAY_LIGHT
            BackColor2 = BLUE_CLOUD
        Else
            ForeColor = GRAY_LIGHT
            BackColor = GRAY_DARK
            BackColor2 = GRAY_MEDIUM
        End If
    End Sub

    Public Function UseDesign() As Boolean
        Return UseDesignHell() OrElse UseDesignDunkel()
    End Function

    'Bestimmt, ob ein heller Style angezeigt werden soll
    Public Function UseDesignHell() As Boolean
        Dim erg As Boolean

        ' A failing settings read counts as not light. If the dark check fails too, UseDesign is
        ' False and no theme is applied.
        Try
            erg = (settings.Read("DESIGN") = "HELL")
        Catch ex As Exception
            erg = False
        End Try

        Return erg
    End Function

    'Bestimmt, ob ein dunkler Style angezeigt werden soll
    Public Function UseDesignDunkel() As Boolean
        Dim erg As Boolean

        Try
            erg = (settings.Read("DESIGN") = "DUNKEL")
        Catch ex As Exception
            erg = False
        End Try

        Return erg
    End Function

    Public Function UseBlackDesign() As Boolean
        Return (UseDesignDunkel())
    End Function

    Public Sub StyleForm(ByRef frm As Form)
        If Not UseDesign() Then
            Exit Sub
        End If

        frm.ForeColor = ForeColor
        frm.BackColor = BackColor
    End Sub

    Public Sub Style(ByRef ctrl As Control)
        If Not UseDesign() Then
            Exit Sub
        End If

        ctrl.ForeColor = ForeColor
        ctrl.BackColor = BackColor

    End Sub

    Public Sub StylePanel(ByRef panel As Panel)
        If Not UseDesign() Then
            Exit Sub
        End If

        Style(panel)
    End Sub

    Public Sub StyleFlowPanel(ByRef panel As FlowLayoutPanel)
        If Not UseDesign() Then
            Exit Sub
        End If

        Style(panel)
    End Sub

    Public Sub StyleTablePanel(ByRef panel As TableLayoutPanel)
        If Not UseDesign() Then
            Exit Sub
        End If

        Style(panel)
    End Sub

    ''' <summary>
    ''' Passing False for changeForeColor keeps the button's own text colour while still applying
    ''' the background and flat style.
    ''' </summary>
    Public Sub StyleButton(ByRef btn As Button, Optional ByVal changeForeColor As Boolean = True)
        If Not UseDesign() Then
            Exit Sub
        End If
        If changeForeColor Then
            btn.ForeColor = ForeColor
        End If

        btn.BackColor = BackColor

        btn.FlatStyle = FlatStyle.Flat
    End Sub

    Public Sub StyleDataGrid(dataGrid As DataGridView)
        If Not UseDesign() Then
            Exit Sub
        End If

        dataGrid.BackgroundColor = BackColor
        ' A new cell style replaces the grid's row default, so any row styling set earlier is
        ' dropped.
        Dim cellStyle As New DataGridViewCellStyle()
        cellStyle.BackColor = BackColor
        cellStyle.ForeColor = ForeColor
        dataGrid.RowsDefaultCellStyle = cellStyle
    End Sub

    Private Sub FormBeautifulDesign_Paint(sender As Object, e As PaintEventArgs)
        If Not UseDesign() Then
            Exit Sub
        End If

        ' The gradient runs diagonally from BackColor at the top left to BackColor2 at 1920,1920,
        ' so a smaller form shows only the start of the blend. Filling only the clip rectangle
        ' repaints just the invalidated area.
        Dim lgBrush As New LinearGradientBrush(New PointF(0, 0), New Point(1920, 1920), BackColor, BackColor2)
        e.Graphics.FillRectangle(lgBrush, e.ClipRectangle)
    End Sub

    Public Sub StyleMenu(menuStrip1 As MenuStrip)
        If Not UseDesign() Then
            Exit Sub
        End If
        menuStrip1.BackColor = BackColor
        menuStrip1.ForeColor = ForeColor
    End Sub

End Module
