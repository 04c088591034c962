Option Strict Off
Option Explicit On
Partial Friend Class frmMMMain
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Being WithEvents lets methods of this class attach to these boxes with Handles clauses, and
    ''' those clauses only compile against WithEvents fields. Assigning a new TextBox to one of
    ''' these fields moves its Handles handlers onto the new box.
    ''' </summary>
    Public WithEvents _txtDetRow_1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows the total of the row-6 expansion, written only when the size is 6. The size-2 branch
    ''' of DetMatrix fills no row or column totals, so these boxes stay as Init blanked them.
    ''' </summary>
    Public WithEvents _txtDetRow_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column totals are running sums: DetMatrix blanks them, then after each expanded row it adds
    ''' that row's txtMinMat values, read back with Val. So they add up whatever the grid shows,
    ''' whether bare minors or signed terms.
    ''' </summary>
    Public WithEvents _txtDetCol_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtDetCol_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtDetCol_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtDetCol_2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With minors 0 -2 -3 / 0 -1 -1 / -1 3 5, column 1 totals 0 + 0 - 1 = -1, column 2 totals -2 -
    ''' 1 + 3 = 0 and column 3 totals -3 - 1 + 5 = 1.
    ''' </summary>
    Public WithEvents _txtDetCol_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtDetCol_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives CStr of the determinant on each solve. When that value is exactly 0, cmdSolve stops
    ''' before writing any inverse or solution, so those boxes keep what Init left.
    ''' </summary>
    Public WithEvents txtDeterminant As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each minor box shows, for its entry, either the bare minor (optMat index 0) or that minor
    ''' times the entry and its sign. Changing the option reruns DetMatrix on the entries typed at
    ''' that moment.
    ''' </summary>
    Public WithEvents _txtMinMat_66 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_65 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_64 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_63 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_62 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_61 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_56 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_55 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_54 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_53 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_52 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_51 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_46 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_45 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_44 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_43 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_42 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_41 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_36 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_35 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_34 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_33 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_32 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_31 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_26 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_25 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_24 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_23 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_22 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_21 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_16 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_13 As System.Windows.Forms.TextBox
    Public WithEvents _txtMinMat_12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' At size 2, under the determinants option, this box shows the entry at row 2, column 2; under
    ''' the minors option it shows the product of both diagonal entries. With 2 1 / 5 3 that is 3,
    ''' then 6.
    ''' </summary>
    Public WithEvents _txtMinMat_11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Entries are read with Val, so a blank box counts as 0 and any text after a leading number is
    ''' ignored.
    ''' </summary>
    Public WithEvents _txtMat_12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Inverse boxes are set to the identity by Init and are overwritten only after a nonzero
    ''' determinant. Each value is formatted with the "###.000" style, so -2 shows as -2.000.
    ''' </summary>
    Public WithEvents _txtIM_44 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_45 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_46 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_54 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_55 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_56 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_64 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_65 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_66 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_41 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_42 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_43 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_51 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_52 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_53 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_61 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_62 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_63 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_14 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_15 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_16 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_24 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_25 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_26 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_34 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_35 As System.Windows.Forms.TextBox
    Public WithEvents _txtIM_36 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each solution value is the sum over j of Val of txtY(j) times entry (i, j) of the inverse,
    ''' so a blank right-hand entry adds nothing.
    ''' </summary>
    Public WithEvents _txtY_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtY_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtY_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Boxes in rows 4 to 6 are shown only after MatResize runs with a size of at least 4, and
    ''' txtMatSize_Leave allows such a size only once Upgrd is set.
    ''' </summary>
    Public WithEvents _txtSol_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtSol_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtSol_6 As System.Windows.Forms.TextBox
End Class
