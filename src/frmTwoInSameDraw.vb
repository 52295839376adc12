Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' In each lbl field named with two numbers, the smaller number comes first. For example, the
    ''' label for 7 and 23 is lbl7_23, never lbl23_7, so no pair gets two labels. Row n runs from
    ''' n+1 to 49 and holds 49 − n labels: 48 for row 1, and only lbl48_49 for row 48. A triangle
    ''' that holds every pair of 1 to 49 once has 49 × 48 / 2 = 1176 cells.
    ''' </summary>
    Friend WithEvents lbl1_48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Numeric order and text order disagree for these names. Compared as strings, lbl1_10 sorts
    ''' before lbl1_2, and lbl1_49 before lbl1_5, because the first character after the underscore
    ''' is compared first. Sorting the labels by name rather than by the two parsed numbers would
    ''' therefore walk a row out of order. The second number here, 49, is the top of the range, so
    ''' this is the last cell of row 1 and the only pair whose numbers differ by 48.
    ''' </summary>
    Friend WithEvents lbl1_49 As System.Windows.Forms.Label
    Friend WithEvents lbl1_47 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblRed carries no pair of numbers, so it lies outside the triangle even though it shares the
    ''' lbl prefix with every cell. A test on that prefix alone would take it in along with lbl1_2
    ''' and the rest. Telling the cells apart needs the underscore and the two numbers after it,
    ''' which lblRed lacks.
    ''' </summary>
    Friend WithEvents lblRed As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1 does not start with lbl, so a prefix test on lbl leaves it out without any further
    ''' check. Like every field here it holds Nothing until a Label is assigned to it, so reading
    ''' its Text before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl1_45 As System.Windows.Forms.Label
    Friend WithEvents lbl1_46 As System.Windows.Forms.Label
    Friend WithEvents lbl1_44 As System.Windows.Forms.Label
    Friend WithEvents lbl1_42 As System.Windows.Forms.Label
    Friend WithEvents lbl1_43 As System.Windows.Forms.Label
    ''' <summary>
    ''' These declarations follow no numeric sequence, as 38, 40, 39, 41 shows. None of them has an
    ''' initializer, so the order has no effect at run time, and each field simply starts as
    ''' Nothing.
    ''' </summary>
    Friend WithEvents lbl1_38 As System.Windows.Forms.Label
    Friend WithEvents lbl1_40 As System.Windows.Forms.Label
    Friend WithEvents lbl1_39 As System.Windows.Forms.Label
    Friend WithEvents lbl1_41 As System.Windows.Forms.Label
    Friend WithEvents lbl1_36 As System.Windows.Forms.Label
    Friend WithEvents lbl1_37 As System.Windows.Forms.Label
    Friend WithEvents lbl1_32 As System.Windows.Forms.Label
    Friend WithEvents lbl1_34 As System.Windows.Forms.Label
    Friend WithEvents lbl1_33 As System.Windows.Forms.Label
    Friend WithEvents lbl1_29 As System.Windows.Forms.Label
    Friend WithEvents lbl1_27 As System.Windows.Forms.Label
    Friend WithEvents lbl1_28 As System.Windows.Forms.Label
    Friend WithEvents lbl1_26 As System.Windows.Forms.Label
    Friend WithEvents lbl1_31 As System.Windows.Forms.Label
    Friend WithEvents lbl1_30 As System.Windows.Forms.Label
    Friend WithEvents lbl1_35 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second number below 10 gives a shorter name: lbl1_4 has six characters, lbl1_49 has seven,
    ''' and a two-digit first number as in lbl10_11 makes eight. Code that splits a name must
    ''' therefore look for the underscore rather than cut at a fixed position.
    ''' </summary>
    Friend WithEvents lbl1_4 As System.Windows.Forms.Label
    Friend WithEvents lbl1_3 As System.Windows.Forms.Label
    Friend WithEvents lbl1_5 As System.Windows.Forms.Label
    Friend WithEvents lbl1_9 As System.Windows.Forms.Label
    Friend WithEvents lbl1_10 As System.Windows.Forms.Label
    Friend WithEvents lbl1_8 As System.Windows.Forms.Label
    Friend WithEvents lbl1_13 As System.Windows.Forms.Label
    Friend WithEvents lbl1_12 As System.Windows.Forms.Label
    Friend WithEvents lbl1_24 As System.Windows.Forms.Label
    Friend WithEvents lbl1_25 As System.Windows.Forms.Label
    Friend WithEvents lbl1_20 As System.Windows.Forms.Label
    Friend WithEvents lbl1_22 As System.Windows.Forms.Label
    ''' <summary>
    ''' A string lookup through a ControlCollection matches the control's Name property, not this
    ''' field's identifier, so the two must agree for such a lookup to land on this label. The
    ''' collection's string indexer and Controls.Find compare names without regard to case.
    ''' </summary>
    Friend WithEvents lbl1_21 As System.Windows.Forms.Label
    ''' <summary>
    ''' A name built from two numbers only matches a field here when the lower number is put first.
    ''' Swapping them, as in lbl2_1, names no control.
    ''' </summary>
    Friend WithEvents lbl1_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A WithEvents field ties any handler declared with a Handles clause on it to whatever object
    ''' the field holds. Assigning a different Label unhooks those handlers from the old one and
    ''' hooks them to the new one, and assigning Nothing unhooks them. A Label that is never
    ''' assigned here receives none of those handlers.
    ''' </summary>
    Friend WithEvents lbl1_7 As System.Windows.Forms.Label
    Friend WithEvents lbl1_6 As System.Windows.Forms.Label
    Friend WithEvents lbl1_11 As System.Windows.Forms.Label
    Friend WithEvents lbl1_17 As System.Windows.Forms.Label
    Friend WithEvents lbl1_15 As System.Windows.Forms.Label
    Friend WithEvents lbl1_16 As System.Windows.Forms.Label
    Friend WithEvents lbl1_14 As System.Windows.Forms.Label
    Friend WithEvents lbl1_19 As System.Windows.Forms.Label
    Friend WithEvents lbl1_18 As System.Windows.Forms.Label
    ''' <summary>
    ''' A label that sits inside a container such as grpTwoInSameDraw belongs to that container's
    ''' Controls collection, not the form's. A lookup on the form's collection alone misses it,
    ''' while Controls.Find with searchAllChildren set to True reaches it.
    ''' </summary>
    Friend WithEvents lbl1_23 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container. Radio buttons placed inside it form their own exclusive group,
    ''' apart from radio buttons outside it, so moving a radio button in or out of it changes which
    ''' others it unchecks.
    ''' </summary>
    Friend WithEvents grpTwoInSameDraw As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Row 2 begins here. Its partners run from 3 to 49, which is 49 − 2 = 47 labels. The pair of 1
    ''' and 2 is not in this row but is lbl1_2 in row 1, so rows 1 and 2 together hold 48 + 47 = 95
    ''' of the 1176 cells.
    ''' </summary>
    Friend WithEvents lbl2_11 As System.Windows.Forms.Label
    Friend WithEvents lbl2_17 As System.Windows.Forms.Label
    Friend WithEvents lbl2_15 As System.Windows.Forms.Label
    Friend WithEvents lbl2_16 As System.Windows.Forms.Label
    Friend WithEvents lbl2_14 As System.Windows.Forms.Label
    Friend WithEvents lbl2_19 As System.Windows.Forms.Label
    Friend WithEvents lbl2_18 As System.Windows.Forms.Label
    Friend WithEvents lbl2_23 As System.Windows.Forms.Label
    Friend WithEvents lbl2_49 As System.Windows.Forms.Label
    Friend WithEvents lbl2_48 As System.Windows.Forms.Label
    Friend WithEvents lbl2_47 As System.Windows.Forms.Label
    Friend WithEvents lbl2_45 As System.Windows.Forms.Label
    Friend WithEvents lbl2_46 As System.Windows.Forms.Label
    Friend WithEvents lbl2_44 As System.Windows.Forms.Label
    Friend WithEvents lbl2_42 As System.Windows.Forms.Label
    Friend WithEvents lbl2_43 As System.Windows.Forms.Label
    Friend WithEvents lbl2_38 As System.Windows.Forms.Label
    Friend WithEvents lbl2_40 As System.Windows.Forms.Label
    Friend WithEvents lbl2_39 As System.Windows.Forms.Label
    Friend WithEvents lbl2_41 As System.Windows.Forms.Label
    Friend WithEvents lbl2_36 As System.Windows.Forms.Label
    Friend WithEvents lbl2_37 As System.Windows.Forms.Label
    Friend WithEvents lbl2_32 As System.Windows.Forms.Label
    Friend WithEvents lbl2_34 As System.Windows.Forms.Label
    Friend WithEvents lbl2_33 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label cannot receive focus, so keyboard focus and tab order pass over these cells. A click
    ''' on one still raises its Click event, which a Handles clause on this WithEvents field can
    ''' pick up.
    ''' </summary>
    Friend WithEvents lbl2_29 As System.Windows.Forms.Label
    Friend WithEvents lbl2_27 As System.Windows.Forms.Label
    Friend WithEvents lbl2_28 As System.Windows.Forms.Label
    Friend WithEvents lbl2_26 As System.Windows.Forms.Label
    Friend WithEvents lbl2_31 As System.Windows.Forms.Label
    Friend WithEvents lbl2_30 As System.Windows.Forms.Label
    Friend WithEvents lbl2_35 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbl2_3 is the diagonal cell of row 2, where the two numbers differ by 1. Each row n starts
    ''' at partner n + 1, so the diagonal holds 48 cells, from lbl1_2 to lbl48_49. In general the
    ''' cells whose numbers differ by d number 49 − d, giving 47 for d = 2 and down to 1 for d = 48.
    ''' </summary>
    Friend WithEvents lbl2_4 As System.Windows.Forms.Label
    Friend WithEvents lbl2_3 As System.Windows.Forms.Label
    Friend WithEvents lbl2_5 As System.Windows.Forms.Label
    Friend WithEvents lbl2_9 As System.Windows.Forms.Label
    Friend WithEvents lbl2_10 As System.Windows.Forms.Label
    Friend WithEvents lbl2_8 As System.Windows.Forms.Label
    Friend WithEvents lbl2_13 As System.Windows.Forms.Label
    Friend WithEvents lbl2_12 As System.Windows.Forms.Label
    Friend WithEvents lbl2_24 As System.Windows.Forms.Label
    Friend WithEvents lbl2_25 As System.Windows.Forms.Label
    Friend WithEvents lbl2_20 As System.Windows.Forms.Label
    Friend WithEvents lbl2_22 As System.Windows.Forms.Label
    Friend WithEvents lbl2_21 As System.Windows.Forms.Label
    Friend WithEvents lbl2_7 As System.Windows.Forms.Label
    Friend WithEvents lbl2_6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 3 starts here and covers 4 to 49, which is 46 labels. If the cells are counted row by
    ''' row from 1, rows 1 and 2 take the first 95, so lbl3_4 is cell 96 and lbl3_49 is cell 141.
    ''' </summary>
    Friend WithEvents lbl3_34 As System.Windows.Forms.Label
    Friend WithEvents lbl3_32 As System.Windows.Forms.Label
    Friend WithEvents lbl3_37 As System.Windows.Forms.Label
    Friend WithEvents lbl3_36 As System.Windows.Forms.Label
    Friend WithEvents lbl3_41 As System.Windows.Forms.Label
    Friend WithEvents lbl3_39 As System.Windows.Forms.Label
    Friend WithEvents lbl3_40 As System.Windows.Forms.Label
    Friend WithEvents lbl3_38 As System.Windows.Forms.Label
    Friend WithEvents lbl3_43 As System.Windows.Forms.Label
    Friend WithEvents lbl3_42 As System.Windows.Forms.Label
    Friend WithEvents lbl3_44 As System.Windows.Forms.Label
    Friend WithEvents lbl3_46 As System.Windows.Forms.Label
    Friend WithEvents lbl3_45 As System.Windows.Forms.Label
    Friend WithEvents lbl3_47 As System.Windows.Forms.Label
    Friend WithEvents lbl3_48 As System.Windows.Forms.Label
    Friend WithEvents lbl3_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' By default a Label's UseMnemonic is True. An ampersand in its Text then marks the next
    ''' character as an access key and is not shown, so text that must show a literal &amp; needs it
    ''' doubled.
    ''' </summary>
    Friend WithEvents lbl3_23 As System.Windows.Forms.Label
    Friend WithEvents lbl3_18 As System.Windows.Forms.Label
    Friend WithEvents lbl3_19 As System.Windows.Forms.Label
    Friend WithEvents lbl3_14 As System.Windows.Forms.Label
    Friend WithEvents lbl3_16 As System.Windows.Forms.Label
    Friend WithEvents lbl3_15 As System.Windows.Forms.Label
    Friend WithEvents lbl3_17 As System.Windows.Forms.Label
    Friend WithEvents lbl3_11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes each of these fields reachable from any code in the same assembly, not only
    ''' from this form. Another form in the project can read or replace a cell through it, and an
    ''' assignment from outside still goes through the WithEvents hookup.
    ''' </summary>
    Friend WithEvents lbl3_27 As System.Windows.Forms.Label
    Friend WithEvents lbl3_6 As System.Windows.Forms.Label
    Friend WithEvents lbl3_7 As System.Windows.Forms.Label
    Friend WithEvents lbl3_21 As System.Windows.Forms.Label
    Friend WithEvents lbl3_22 As System.Windows.Forms.Label
    Friend WithEvents lbl3_20 As System.Windows.Forms.Label
    Friend WithEvents lbl3_25 As System.Windows.Forms.Label
    Friend WithEvents lbl3_24 As System.Windows.Forms.Label
    Friend WithEvents lbl3_12 As System.Windows.Forms.Label
    Friend WithEvents lbl3_13 As System.Windows.Forms.Label
    Friend WithEvents lbl3_8 As System.Windows.Forms.Label
    Friend WithEvents lbl3_10 As System.Windows.Forms.Label
    Friend WithEvents lbl3_9 As System.Windows.Forms.Label
    Friend WithEvents lbl3_5 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbl3_4 is the diagonal cell of row 3, and its two numbers sum to 7, while those of lbl3_49
    ''' sum to 52. Across the whole triangle the smallest sum is 3, from lbl1_2, and the largest is
    ''' 97, from lbl48_49.
    ''' </summary>
    Friend WithEvents lbl3_4 As System.Windows.Forms.Label
    Friend WithEvents lbl3_35 As System.Windows.Forms.Label
    Friend WithEvents lbl3_30 As System.Windows.Forms.Label
    Friend WithEvents lbl3_31 As System.Windows.Forms.Label
    Friend WithEvents lbl3_26 As System.Windows.Forms.Label
    Friend WithEvents lbl3_28 As System.Windows.Forms.Label
    Friend WithEvents lbl3_29 As System.Windows.Forms.Label
    Friend WithEvents lbl3_33 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the last cell of the triangle. By row 48 the only partner left is 49.
    ''' </summary>
    Friend WithEvents lbl48_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 47 holds lbl47_48 and lbl47_49, which is 49 − 47 = 2 labels. Counting row by row, the
    ''' cells before row 47 come to 1176 − 3 = 1173, so lbl47_48 is cell 1174 and lbl47_49 is cell
    ''' 1175.
    ''' </summary>
    Friend WithEvents lbl47_49 As System.Windows.Forms.Label
    Friend WithEvents lbl47_48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 46 covers 47, 48 and 49, so it holds 3 labels. Together with rows 47 and 48 that makes 3
    ''' + 2 + 1 = 6 cells at the tail of the triangle.
    ''' </summary>
    Friend WithEvents lbl46_48 As System.Windows.Forms.Label
    Friend WithEvents lbl46_49 As System.Windows.Forms.Label
    Friend WithEvents lbl46_47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 4 covers 5 to 49, which is 45 labels. For a pair a &lt; b, counting cells row by row
    ''' from 1, the position is (a − 1)(98 − a) / 2 + (b − a). For lbl4_5 that gives 3 × 94 / 2 + 1
    ''' = 142, right after the 48 + 47 + 46 = 141 cells of rows 1 to 3. For lbl48_49 it gives 47 ×
    ''' 50 / 2 + 1 = 1176, the last cell.
    ''' </summary>
    Friend WithEvents lbl4_44 As System.Windows.Forms.Label
    Friend WithEvents lbl4_46 As System.Windows.Forms.Label
    Friend WithEvents lbl4_45 As System.Windows.Forms.Label
    Friend WithEvents lbl4_47 As System.Windows.Forms.Label
    Friend WithEvents lbl4_48 As System.Windows.Forms.Label
    Friend WithEvents lbl4_49 As System.Windows.Forms.Label
    Friend WithEvents lbl4_23 As System.Windows.Forms.Label
    Friend WithEvents lbl4_18 As System.Windows.Forms.Label
    Friend WithEvents lbl4_19 As System.Windows.Forms.Label
    Friend WithEvents lbl4_14 As System.Windows.Forms.Label
    Friend WithEvents lbl4_16 As System.Windows.Forms.Label
    Friend WithEvents lbl4_15 As System.Windows.Forms.Label
    Friend WithEvents lbl4_17 As System.Windows.Forms.Label
    Friend WithEvents lbl4_11 As System.Windows.Forms.Label
    Friend WithEvents lbl4_27 As System.Windows.Forms.Label
    Friend WithEvents lbl4_6 As System.Windows.Forms.Label
    Friend WithEvents lbl4_7 As System.Windows.Forms.Label
    Friend WithEvents lbl4_21 As System.Windows.Forms.Label
    Friend WithEvents lbl4_22 As System.Windows.Forms.Label
    Friend WithEvents lbl4_20 As System.Windows.Forms.Label
    Friend WithEvents lbl4_25 As System.Windows.Forms.Label
    Friend WithEvents lbl4_24 As System.Windows.Forms.Label
    Friend WithEvents lbl4_12 As System.Windows.Forms.Label
    Friend WithEvents lbl4_13 As System.Windows.Forms.Label
    Friend WithEvents lbl4_8 As System.Windows.Forms.Label
    Friend WithEvents lbl4_10 As System.Windows.Forms.Label
    Friend WithEvents lbl4_9 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbl4_5 is the diagonal cell of row 4. The number 4 appears in 48 labels in all: in the 45 of
    ''' this row as the first number, and in lbl1_4, lbl2_4 and lbl3_4 as the second.
    ''' </summary>
    Friend WithEvents lbl4_5 As System.Windows.Forms.Label
    Friend WithEvents lbl4_35 As System.Windows.Forms.Label
    Friend WithEvents lbl4_30 As System.Windows.Forms.Label
    Friend WithEvents lbl4_31 As System.Windows.Forms.Label
    Friend WithEvents lbl4_26 As System.Windows.Forms.Label
    Friend WithEvents lbl4_28 As System.Windows.Forms.Label
    Friend WithEvents lbl4_29 As System.Windows.Forms.Label
    Friend WithEvents lbl4_33 As System.Windows.Forms.Label
    Friend WithEvents lbl4_34 As System.Windows.Forms.Label
    Friend WithEvents lbl4_32 As System.Windows.Forms.Label
    Friend WithEvents lbl4_37 As System.Windows.Forms.Label
    Friend WithEvents lbl4_36 As System.Windows.Forms.Label
    Friend WithEvents lbl4_41 As System.Windows.Forms.Label
    Friend WithEvents lbl4_39 As System.Windows.Forms.Label
    Friend WithEvents lbl4_40 As System.Windows.Forms.Label
    Friend WithEvents lbl4_38 As System.Windows.Forms.Label
    Friend WithEvents lbl4_43 As System.Windows.Forms.Label
    Friend WithEvents lbl4_42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 45 covers 46 to 49, which is 4 labels. Rows 45 to 48 hold 4 + 3 + 2 + 1 = 10 cells. The
    ''' number 45 is the first number only in these 4 labels and the second number in the 44 labels
    ''' from lbl1_45 to lbl44_45, which again makes 48.
    ''' </summary>
    Friend WithEvents lbl45_49 As System.Windows.Forms.Label
    Friend WithEvents lbl45_48 As System.Windows.Forms.Label
    Friend WithEvents lbl45_47 As System.Windows.Forms.Label
    Friend WithEvents lbl45_46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 44 covers 45 to 49, which is 5 labels. Rows 48 down to 37 are declared in roughly
    ''' descending order, with row 4 placed between rows 46 and 45, so a maintainer looking for a
    ''' high row should search by name rather than by position.
    ''' </summary>
    Friend WithEvents lbl44_46 As System.Windows.Forms.Label
    Friend WithEvents lbl44_49 As System.Windows.Forms.Label
    Friend WithEvents lbl44_48 As System.Windows.Forms.Label
    Friend WithEvents lbl44_47 As System.Windows.Forms.Label
    Friend WithEvents lbl44_45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 43 covers 44 to 49, which is 6 labels. The number of cells from row r to row 48 is (49 −
    ''' r)(50 − r) / 2, and for r = 43 that is 6 × 7 / 2 = 21.
    ''' </summary>
    Friend WithEvents lbl43_44 As System.Windows.Forms.Label
    Friend WithEvents lbl43_46 As System.Windows.Forms.Label
    Friend WithEvents lbl43_47 As System.Windows.Forms.Label
    Friend WithEvents lbl43_48 As System.Windows.Forms.Label
    Friend WithEvents lbl43_45 As System.Windows.Forms.Label
    Friend WithEvents lbl43_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 42 covers 43 to 49, which is 7 labels. By the same tail formula, rows 42 to 48 hold 7 ×
    ''' 8 / 2 = 28 cells.
    ''' </summary>
    Friend WithEvents lbl42_49 As System.Windows.Forms.Label
    Friend WithEvents lbl42_44 As System.Windows.Forms.Label
    Friend WithEvents lbl42_46 As System.Windows.Forms.Label
    Friend WithEvents lbl42_47 As System.Windows.Forms.Label
    Friend WithEvents lbl42_48 As System.Windows.Forms.Label
    Friend WithEvents lbl42_45 As System.Windows.Forms.Label
    Friend WithEvents lbl42_43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 41 covers 42 to 49, which is 8 labels. lbl41_42 is its diagonal cell and lbl41_49 its
    ''' last, with the two numbers differing by 1 and by 8.
    ''' </summary>
    Friend WithEvents lbl41_43 As System.Windows.Forms.Label
    Friend WithEvents lbl41_49 As System.Windows.Forms.Label
    Friend WithEvents lbl41_48 As System.Windows.Forms.Label
    Friend WithEvents lbl41_47 As System.Windows.Forms.Label
    Friend WithEvents lbl41_46 As System.Windows.Forms.Label
    Friend WithEvents lbl41_45 As System.Windows.Forms.Label
    Friend WithEvents lbl41_44 As System.Windows.Forms.Label
    Friend WithEvents lbl41_42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 40 covers 41 to 49, which is 9 labels. A first number never exceeds 48 and a second
    ''' never falls below 2, so any pair parsed from these names satisfies 1 ≤ a &lt; b ≤ 49.
    ''' </summary>
    Friend WithEvents lbl40_47 As System.Windows.Forms.Label
    Friend WithEvents lbl40_48 As System.Windows.Forms.Label
    Friend WithEvents lbl40_49 As System.Windows.Forms.Label
    Friend WithEvents lbl40_43 As System.Windows.Forms.Label
    Friend WithEvents lbl40_46 As System.Windows.Forms.Label
    Friend WithEvents lbl40_44 As System.Windows.Forms.Label
    Friend WithEvents lbl40_42 As System.Windows.Forms.Label
    Friend WithEvents lbl40_45 As System.Windows.Forms.Label
    Friend WithEvents lbl40_41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 39 covers 40 to 49, which is 10 labels. The cells before it come to 38 × 59 / 2 = 1121,
    ''' so lbl39_40 is cell 1122 and lbl39_49 is cell 1131.
    ''' </summary>
    Friend WithEvents lbl39_47 As System.Windows.Forms.Label
    Friend WithEvents lbl39_48 As System.Windows.Forms.Label
    Friend WithEvents lbl39_41 As System.Windows.Forms.Label
    Friend WithEvents lbl39_49 As System.Windows.Forms.Label
    Friend WithEvents lbl39_43 As System.Windows.Forms.Label
    Friend WithEvents lbl39_46 As System.Windows.Forms.Label
    Friend WithEvents lbl39_44 As System.Windows.Forms.Label
    Friend WithEvents lbl39_42 As System.Windows.Forms.Label
    Friend WithEvents lbl39_45 As System.Windows.Forms.Label
    Friend WithEvents lbl39_40 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 38 covers 39 to 49, which is 11 labels. The cells before it number 37 × 60 / 2 = 1110,
    ''' so the row fills cells 1111 to 1121.
    ''' </summary>
    Friend WithEvents lbl38_42 As System.Windows.Forms.Label
    Friend WithEvents lbl38_44 As System.Windows.Forms.Label
    Friend WithEvents lbl38_46 As System.Windows.Forms.Label
    Friend WithEvents lbl38_43 As System.Windows.Forms.Label
    Friend WithEvents lbl38_49 As System.Windows.Forms.Label
    Friend WithEvents lbl38_41 As System.Windows.Forms.Label
    Friend WithEvents lbl38_48 As System.Windows.Forms.Label
    Friend WithEvents lbl38_47 As System.Windows.Forms.Label
    Friend WithEvents lbl38_40 As System.Windows.Forms.Label
    Friend WithEvents lbl38_45 As System.Windows.Forms.Label
    Friend WithEvents lbl38_39 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 37 covers 38 to 49, which is 12 labels, and rows 37 to 48 hold 12 × 13 / 2 = 78 cells.
    ''' The cells before row 37 come to 36 × 61 / 2 = 1098, so this row fills cells 1099 to 1110.
    ''' </summary>
    Friend WithEvents lbl37_45 As System.Windows.Forms.Label
    Friend WithEvents lbl37_46 As System.Windows.Forms.Label
    Friend WithEvents lbl37_44 As System.Windows.Forms.Label
    Friend WithEvents lbl37_42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 8 covers 9 to 49, which is 41 labels. The cells before it number 7 × 90 / 2 = 315, so
    ''' the row's first cell is 316 and its last is 356.
    ''' </summary>
    Friend WithEvents lbl8_22 As System.Windows.Forms.Label
    Friend WithEvents lbl8_10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 9 covers 10 to 49, which is 40 labels, with its fields declared in scattered order. The
    ''' cells before it number 8 × 89 / 2 = 356, matching the end of row 8, so this row fills cells
    ''' 357 to 396.
    ''' </summary>
    Friend WithEvents lbl9_17 As System.Windows.Forms.Label
    Friend WithEvents lbl9_11 As System.Windows.Forms.Label
    Friend WithEvents lbl9_12 As System.Windows.Forms.Label
    Friend WithEvents lbl9_13 As System.Windows.Forms.Label
    Friend WithEvents lbl9_42 As System.Windows.Forms.Label
    Friend WithEvents lbl9_24 As System.Windows.Forms.Label
    Friend WithEvents lbl9_36 As System.Windows.Forms.Label
    Friend WithEvents lbl9_25 As System.Windows.Forms.Label
    Friend WithEvents lbl9_28 As System.Windows.Forms.Label
    Friend WithEvents lbl9_32 As System.Windows.Forms.Label
    Friend WithEvents lbl9_44 As System.Windows.Forms.Label
    Friend WithEvents lbl9_45 As System.Windows.Forms.Label
    Friend WithEvents lbl9_46 As System.Windows.Forms.Label
    Friend WithEvents lbl9_43 As System.Windows.Forms.Label
    Friend WithEvents lbl9_29 As System.Windows.Forms.Label
    Friend WithEvents lbl9_48 As System.Windows.Forms.Label
    Friend WithEvents lbl9_47 As System.Windows.Forms.Label
    Friend WithEvents lbl9_30 As System.Windows.Forms.Label
    Friend WithEvents lbl9_31 As System.Windows.Forms.Label
    Friend WithEvents lbl9_26 As System.Windows.Forms.Label
    Friend WithEvents lbl9_33 As System.Windows.Forms.Label
    Friend WithEvents lbl9_34 As System.Windows.Forms.Label
    Friend WithEvents lbl9_19 As System.Windows.Forms.Label
    Friend WithEvents lbl9_41 As System.Windows.Forms.Label
    Friend WithEvents lbl9_35 As System.Windows.Forms.Label
    Friend WithEvents lbl9_27 As System.Windows.Forms.Label
    Friend WithEvents lbl9_37 As System.Windows.Forms.Label
    Friend WithEvents lbl9_14 As System.Windows.Forms.Label
    Friend WithEvents lbl9_39 As System.Windows.Forms.Label
    Friend WithEvents lbl9_23 As System.Windows.Forms.Label
    Friend WithEvents lbl9_18 As System.Windows.Forms.Label
    Friend WithEvents lbl9_38 As System.Windows.Forms.Label
    Friend WithEvents lbl9_40 As System.Windows.Forms.Label
    Friend WithEvents lbl9_49 As System.Windows.Forms.Label
    Friend WithEvents lbl9_20 As System.Windows.Forms.Label
    Friend WithEvents lbl9_15 As System.Windows.Forms.Label
    Friend WithEvents lbl9_21 As System.Windows.Forms.Label
    Friend WithEvents lbl9_16 As System.Windows.Forms.Label
    Friend WithEvents lbl9_22 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbl9_10, declared last in this run, is the diagonal cell of row 9, and by the position
    ''' formula it is cell 357.
    ''' </summary>
    Friend WithEvents lbl9_10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 10 covers 11 to 49, which is 39 labels. Here partners 20 to 49 are declared before 11 to
    ''' 19. The cells before the row number 9 × 88 / 2 = 396, so it fills cells 397 to 435.
    ''' </summary>
    Friend WithEvents lbl10_20 As System.Windows.Forms.Label
    Friend WithEvents lbl10_21 As System.Windows.Forms.Label
    Friend WithEvents lbl10_22 As System.Windows.Forms.Label
    Friend WithEvents lbl10_23 As System.Windows.Forms.Label
    Friend WithEvents lbl10_24 As System.Windows.Forms.Label
    Friend WithEvents lbl10_25 As System.Windows.Forms.Label
    Friend WithEvents lbl10_26 As System.Windows.Forms.Label
    Friend WithEvents lbl10_27 As System.Windows.Forms.Label
    Friend WithEvents lbl10_28 As System.Windows.Forms.Label
    Friend WithEvents lbl10_29 As System.Windows.Forms.Label
    Friend WithEvents lbl10_30 As System.Windows.Forms.Label
    Friend WithEvents lbl10_31 As System.Windows.Forms.Label
    Friend WithEvents lbl10_32 As System.Windows.Forms.Label
    Friend WithEvents lbl10_33 As System.Windows.Forms.Label
    Friend WithEvents lbl10_34 As System.Windows.Forms.Label
    Friend WithEvents lbl10_35 As System.Windows.Forms.Label
    Friend WithEvents lbl10_36 As System.Windows.Forms.Label
    Friend WithEvents lbl10_37 As System.Windows.Forms.Label
    Friend WithEvents lbl10_38 As System.Windows.Forms.Label
    Friend WithEvents lbl10_39 As System.Windows.Forms.Label
    Friend WithEvents lbl10_40 As System.Windows.Forms.Label
    Friend WithEvents lbl10_41 As System.Windows.Forms.Label
    Friend WithEvents lbl10_42 As System.Windows.Forms.Label
    Friend WithEvents lbl10_43 As System.Windows.Forms.Label
    Friend WithEvents lbl10_44 As System.Windows.Forms.Label
    Friend WithEvents lbl10_45 As System.Windows.Forms.Label
    Friend WithEvents lbl10_46 As System.Windows.Forms.Label
    Friend WithEvents lbl10_47 As System.Windows.Forms.Label
    Friend WithEvents lbl10_48 As System.Windows.Forms.Label
    Friend WithEvents lbl10_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbl10_11 is the diagonal cell of row 10. The number 10 appears in 48 labels: in the 39 of
    ''' this row as the first number, and as the second number in the 9 labels lbl1_10 to lbl9_10.
    ''' </summary>
    Friend WithEvents lbl10_11 As System.Windows.Forms.Label
    Friend WithEvents lbl10_12 As System.Windows.Forms.Label
    Friend WithEvents lbl10_13 As System.Windows.Forms.Label
    Friend WithEvents lbl10_14 As System.Windows.Forms.Label
    Friend WithEvents lbl10_15 As System.Windows.Forms.Label
    Friend WithEvents lbl10_16 As System.Windows.Forms.Label
    Friend WithEvents lbl10_17 As System.Windows.Forms.Label
    Friend WithEvents lbl10_18 As System.Windows.Forms.Label
    Friend WithEvents lbl10_19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 11 covers 12 to 49, which is 38 labels. The cells before it number 10 × 87 / 2 = 435,
    ''' matching the end of row 10, so the row fills cells 436 to 473.
    ''' </summary>
    Friend WithEvents lbl11_37 As System.Windows.Forms.Label
    Friend WithEvents lbl11_38 As System.Windows.Forms.Label
    Friend WithEvents lbl11_39 As System.Windows.Forms.Label
    Friend WithEvents lbl11_40 As System.Windows.Forms.Label
    Friend WithEvents lbl11_41 As System.Windows.Forms.Label
    Friend WithEvents lbl11_42 As System.Windows.Forms.Label
    Friend WithEvents lbl11_43 As System.Windows.Forms.Label
    Friend WithEvents lbl11_44 As System.Windows.Forms.Label
    Friend WithEvents lbl11_45 As System.Windows.Forms.Label
    Friend WithEvents lbl11_46 As System.Windows.Forms.Label
    Friend WithEvents lbl11_47 As System.Windows.Forms.Label
    Friend WithEvents lbl11_48 As System.Windows.Forms.Label
    Friend WithEvents lbl11_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 16 covers 17 to 49, which is 33 labels. The cells before it number 15 × 82 / 2 = 615, so
    ''' the row fills cells 616 to 648.
    ''' </summary>
    Friend WithEvents lbl16_19 As System.Windows.Forms.Label
    Friend WithEvents lbl16_18 As System.Windows.Forms.Label
    Friend WithEvents lbl16_17 As System.Windows.Forms.Label
    Friend WithEvents lbl16_49 As System.Windows.Forms.Label
    Friend WithEvents lbl16_48 As System.Windows.Forms.Label
    Friend WithEvents lbl16_47 As System.Windows.Forms.Label
    Friend WithEvents lbl16_46 As System.Windows.Forms.Label
    Friend WithEvents lbl16_45 As System.Windows.Forms.Label
    Friend WithEvents lbl16_44 As System.Windows.Forms.Label
    Friend WithEvents lbl16_43 As System.Windows.Forms.Label
    Friend WithEvents lbl16_42 As System.Windows.Forms.Label
    Friend WithEvents lbl16_41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 17 covers 18 to 49, which is 32 labels. The cells before it number 16 × 81 / 2 = 648,
    ''' matching the end of row 16, so the row fills cells 649 to 680.
    ''' </summary>
    Friend WithEvents lbl17_25 As System.Windows.Forms.Label
    Friend WithEvents lbl17_24 As System.Windows.Forms.Label
    Friend WithEvents lbl17_42 As System.Windows.Forms.Label
    Friend WithEvents lbl17_23 As System.Windows.Forms.Label
    Friend WithEvents lbl17_22 As System.Windows.Forms.Label
    Friend WithEvents lbl17_21 As System.Windows.Forms.Label
    Friend WithEvents lbl17_20 As System.Windows.Forms.Label
    Friend WithEvents lbl17_41 As System.Windows.Forms.Label
    Friend WithEvents lbl17_19 As System.Windows.Forms.Label
    Friend WithEvents lbl17_47 As System.Windows.Forms.Label
    Friend WithEvents lbl17_18 As System.Windows.Forms.Label
    Friend WithEvents lbl17_37 As System.Windows.Forms.Label
    Friend WithEvents lbl17_49 As System.Windows.Forms.Label
    Friend WithEvents lbl17_36 As System.Windows.Forms.Label
    Friend WithEvents lbl17_35 As System.Windows.Forms.Label
    Friend WithEvents lbl17_34 As System.Windows.Forms.Label
    Friend WithEvents lbl17_33 As System.Windows.Forms.Label
    Friend WithEvents lbl17_32 As System.Windows.Forms.Label
    Friend WithEvents lbl17_31 As System.Windows.Forms.Label
    Friend WithEvents lbl17_30 As System.Windows.Forms.Label
    Friend WithEvents lbl17_29 As System.Windows.Forms.Label
    Friend WithEvents lbl17_28 As System.Windows.Forms.Label
    Friend WithEvents lbl17_38 As System.Windows.Forms.Label
    Friend WithEvents lbl17_39 As System.Windows.Forms.Label
    Friend WithEvents lbl17_40 As System.Windows.Forms.Label
    Friend WithEvents lbl17_46 As System.Windows.Forms.Label
    Friend WithEvents lbl17_27 As System.Windows.Forms.Label
    Friend WithEvents lbl17_48 As System.Windows.Forms.Label
    Friend WithEvents lbl17_45 As System.Windows.Forms.Label
    Friend WithEvents lbl17_26 As System.Windows.Forms.Label
    Friend WithEvents lbl17_44 As System.Windows.Forms.Label
    Friend WithEvents lbl17_43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 24 covers 25 to 49, which is 49 − 24 = 25 labels.
    ''' </summary>
    Friend WithEvents lbl24_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' The number 24 is the middle of 1 to 49. It is the first number in the 25 labels of this row
    ''' and the second number in the 23 labels from lbl1_24 to lbl23_24, which makes 48, as for
    ''' every number in the range.
    ''' </summary>
    Friend WithEvents lbl24_48 As System.Windows.Forms.Label
    Friend WithEvents lbl24_47 As System.Windows.Forms.Label
    Friend WithEvents lbl24_46 As System.Windows.Forms.Label
    Friend WithEvents lbl24_45 As System.Windows.Forms.Label
    Friend WithEvents lbl24_44 As System.Windows.Forms.Label
    Friend WithEvents lbl24_43 As System.Windows.Forms.Label
    Friend WithEvents lbl24_42 As System.Windows.Forms.Label
    Friend WithEvents lbl24_41 As System.Windows.Forms.Label
    Friend WithEvents lbl24_40 As System.Windows.Forms.Label
    Friend WithEvents lbl24_39 As System.Windows.Forms.Label
    Friend WithEvents lbl24_38 As System.Windows.Forms.Label
    Friend WithEvents lbl24_37 As System.Windows.Forms.Label
    Friend WithEvents lbl24_36 As System.Windows.Forms.Label
    Friend WithEvents lbl24_35 As System.Windows.Forms.Label
    Friend WithEvents lbl24_34 As System.Windows.Forms.Label
    Friend WithEvents lbl24_33 As System.Windows.Forms.Label
    Friend WithEvents lbl24_32 As System.Windows.Forms.Label
    Friend WithEvents lbl24_31 As System.Windows.Forms.Label
    Friend WithEvents lbl24_30 As System.Windows.Forms.Label
    Friend WithEvents lbl24_29 As System.Windows.Forms.Label
    Friend WithEvents lbl24_28 As System.Windows.Forms.Label
    Friend WithEvents lbl24_27 As System.Windows.Forms.Label
    Friend WithEvents lbl24_26 As System.Windows.Forms.Label
    Friend WithEvents lbl24_25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 25 covers 26 to 49, which is 49 − 25 = 24 labels.
    ''' </summary>
    Friend WithEvents lbl25_26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 24 fills cells 852 to 876 when counted row by row, so row 25 starts at cell 24 × 73 / 2
    ''' + 1 = 877 and ends at 877 + 24 − 1 = 900.
    ''' </summary>
    Friend WithEvents lbl25_27 As System.Windows.Forms.Label
    Friend WithEvents lbl25_28 As System.Windows.Forms.Label
    Friend WithEvents lbl25_29 As System.Windows.Forms.Label
    Friend WithEvents lbl25_30 As System.Windows.Forms.Label
    Friend WithEvents lbl25_31 As System.Windows.Forms.Label
    Friend WithEvents lbl25_32 As System.Windows.Forms.Label
    Friend WithEvents lbl25_33 As System.Windows.Forms.Label
    Friend WithEvents lbl25_34 As System.Windows.Forms.Label
    Friend WithEvents lbl25_35 As System.Windows.Forms.Label
    Friend WithEvents lbl25_36 As System.Windows.Forms.Label
    Friend WithEvents lbl25_37 As System.Windows.Forms.Label
    Friend WithEvents lbl25_38 As System.Windows.Forms.Label
    Friend WithEvents lbl25_39 As System.Windows.Forms.Label
    Friend WithEvents lbl25_40 As System.Windows.Forms.Label
    Friend WithEvents lbl25_41 As System.Windows.Forms.Label
    Friend WithEvents lbl25_42 As System.Windows.Forms.Label
    Friend WithEvents lbl25_43 As System.Windows.Forms.Label
    Friend WithEvents lbl25_44 As System.Windows.Forms.Label
    Friend WithEvents lbl25_45 As System.Windows.Forms.Label
    Friend WithEvents lbl25_46 As System.Windows.Forms.Label
    Friend WithEvents lbl25_47 As System.Windows.Forms.Label
    Friend WithEvents lbl25_48 As System.Windows.Forms.Label
    Friend WithEvents lbl25_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Row 18 covers 19 to 49, which is 31 labels. The cells before it number 17 × 80 / 2 = 680,
    ''' matching the end of row 17, so the row fills cells 681 to 711.
    ''' </summary>
    Friend WithEvents lbl18_49 As System.Windows.Forms.Label
    ''' <summary>
    ''' The same Decimal-to-Int16 and Minimum..Maximum rules as for nudCountTotal apply here.
    ''' </summary>
    Friend WithEvents nudLastSomething As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' A Const is fixed when the code is compiled, cannot be assigned at run time, and is shared by
    ''' every instance of the form. Moving it to another year means editing this line and
    ''' rebuilding. Int16 holds up to 32767, so any four-digit year fits.
    ''' </summary>
    Const RECENTYEAR As Int16 = 2026
    ''' <summary>
    ''' This starts as Nothing and stays that way until something assigns it. Any member access
    ''' through it before then throws NullReferenceException.
    ''' </summary>
    Private Frm1 As frmMark6
    ''' <summary>
    ''' The same rule as the field above applies: it is Nothing until set, so calls through it must
    ''' come after the assignment.
    ''' </summary>
    Private Frm2 As frmMain

    ''' <summary>
    ''' This starts at 0, like any numeric field. Int16 limits it to the range −32768 to 32767, the
    ''' same range as a single element of the Int16 arrays.
    ''' </summary>
    Private max As Int16
    ''' <summary>
    ''' This starts at 0. Assigning a NumericUpDown Value to it converts from Decimal, and anything
    ''' above 32767 throws OverflowException. Any control that feeds it must therefore keep its
    ''' Maximum within the Int16 range.
    ''' </summary>
    Private numberDraw As Int16

End Class
