' Event handlers for the rows of element 42 through element 51 in an element table. Each handler
' copies its text box into the form's shared arrays, indexed by element number: nbar(1,k),
' nbar(2,k), Re(k), Area(k), SecI(k) and gdist(k). The nbar(1,k) box controls the row: a positive
' value there enables the other five boxes and can raise the element count nel, which is shown in
' TextBox256. A non-positive value removes the element, but only when element k+1 is unset, so
' elements can only be removed from the end. Element k can be entered only after nbar(1,k-1) is
' positive, which keeps the defined elements contiguous.
Option Strict Off
Option Explicit On
Partial Public Class Form3
    Inherits System.Windows.Forms.Form
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
	''' <summary>
	''' Controls element 42. It stores the value into nbar(1,42) and keeps nel in step with the
	''' highest defined element.
	''' </summary>
	Private Sub TextBox210_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox210.TextChanged
		
		' Element 41 must exist before 42 can be entered. Writing "-1" raises TextChanged again,
		' and that second pass exits at this same guard, so the box stays at "-1", the unset
		' marker.
		If nbar(1, 41) <= 0 Then TextBox210.Text = "-1" : Exit Sub
		' Val returns 0 for empty or non-numeric text and reads only the leading number, so
		' clearing the box or typing letters is treated as a removal request.
		If Val(TextBox210.Text) <= 0 Then GoTo Exitel42
		nbar(1, 42) = Val(TextBox210.Text)
		' The value just stored is passed with flag "1". The nbar(2,k) boxes pass "0" instead.
		nodewarning(nbar(1, 42), TextBox210, "1")
		' nel is only ever raised here, never lowered. For example, with nel = 45, editing element
		' 42 leaves nel at 45.
		If nel < 42 Then nel = 42
		' Option Strict Off lets the numeric nel be assigned to Text directly.
		TextBox256.Text = nel
        Exit Sub
' Removal branch. It runs for any value that is not positive.
Exitel42: 
		' Removal happens only if element 43 is unset. Example: with elements 1 to 42 defined and
		' nel = 42, clearing this box sets nbar(1,42) = -1 and nel = 41, and TextBox256 shows 41.
		If nbar(1, 43) <= 0 Then nel = 41 : TextBox210.Text = "-1" : TextBox256.Text = nel : nbar(1, 42) = -1 : Exit Sub
		' Element 43 still exists, so the removal is refused and the stored value is written back
		' as a Single. The change raises TextChanged once more with that value.
		TextBox210.Text = CSng(nbar(1, 42))
	End Sub
	
	''' <summary>
	''' Second value of element 42, stored in nbar(2,42).
	''' </summary>
	Private Sub TextBox209_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox209.TextChanged
		
		' While element 42 is unset, any edit is undone by writing nbar(2,42) back, which keeps
		' the box in step with the array.
		If nbar(1, 42) <= 0 Then TextBox209.Text = nbar(2, 42) : Exit Sub
		nbar(2, 42) = Val(TextBox209.Text)
		' nodewarning receives the new nbar(2,42) value and this box, with flag "0".
		nodewarning(nbar(2, 42), TextBox209, "0")
	End Sub
	
	''' <summary>
	''' Re(42) for element 42. Unlike the nbar boxes, there is no nodewarning call.
	''' </summary>
	Private Sub TextBox208_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox208.TextChanged
		
		' The same lock applies: the box can only change once nbar(1,42) is positive.
		If nbar(1, 42) <= 0 Then TextBox208.Text = Re(42) : Exit Sub
		' Non-numeric text is stored as 0 because of Val. No range check is applied.
		Re(42) = Val(TextBox208.Text)
	End Sub
	
	Private Sub TextBox207_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox207.TextChanged
		
		' Area(42) follows the same lock-then-copy steps as Re(42).
		If nbar(1, 42) <= 0 Then TextBox207.Text = Area(42) : Exit Sub
		Area(42) = Val(TextBox207.Text)
	End Sub
	
	Private Sub TextBox206_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox206.TextChanged
		
		' SecI(42) follows the same lock-then-copy steps.
		If nbar(1, 42) <= 0 Then TextBox206.Text = SecI(42) : Exit Sub
		SecI(42) = Val(TextBox206.Text)
	End Sub
	
	Private Sub TextBox298_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox298.TextChanged
		
		' gdist(42) is the last field of the row. The box belongs to a separate number range
		' (TextBox298 onward) from the other boxes of element 42.
		If nbar(1, 42) <= 0 Then TextBox298.Text = gdist(42) : Exit Sub
		gdist(42) = Val(TextBox298.Text)
	End Sub
	
	''' <summary>
	''' Controls element 43. The steps match element 42, with indexes shifted by one: it needs
	''' nbar(1,42) &gt; 0 to enter, and nbar(1,44) &lt;= 0 to remove.
	''' </summary>
	Private Sub TextBox215_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox215.TextChanged
		
		If nbar(1, 42) <= 0 Then TextBox215.Text = "-1" : Exit Sub
		' Zero, a negative number or blank text all lead to Exitel43.
		If Val(TextBox215.Text) <= 0 Then GoTo Exitel43
		nbar(1, 43) = Val(TextBox215.Text)
		nodewarning(nbar(1, 43), TextBox215, "1")
		' Example: when nel = 42, entering 7 here stores nbar(1,43) = 7 and raises nel to 43.
		If nel < 43 Then nel = 43
		TextBox256.Text = nel
		
		Exit Sub
Exitel43: 
		' Only the last element can be removed. If element 44 is defined, the branch falls through
		' to restore the old value instead.
		If nbar(1, 44) <= 0 Then nel = 42 : TextBox215.Text = "-1" : TextBox256.Text = nel : nbar(1, 43) = -1 : Exit Sub
		TextBox215.Text = CSng(nbar(1, 43))
	End Sub
	
	''' <summary>
	''' nbar(2,43) can be edited only when element 43 exists.
	''' </summary>
	Private Sub TextBox214_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox214.TextChanged
		
		If nbar(1, 43) <= 0 Then TextBox214.Text = nbar(2, 43) : Exit Sub
		nbar(2, 43) = Val(TextBox214.Text)
		nodewarning(nbar(2, 43), TextBox214, "0")
	End Sub
	
	Private Sub TextBox213_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox213.TextChanged
		
		If nbar(1, 43) <= 0 Then TextBox213.Text = Re(43) : Exit Sub
		' Re(43) is stored without validation.
		Re(43) = Val(TextBox213.Text)
	End Sub
	
	Private Sub TextBox212_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox212.TextChanged
		
		If nbar(1, 43) <= 0 Then TextBox212.Text = Area(43) : Exit Sub
		Area(43) = Val(TextBox212.Text)
	End Sub
	
	Private Sub TextBox211_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox211.TextChanged
		
		If nbar(1, 43) <= 0 Then TextBox211.Text = SecI(43) : Exit Sub
		SecI(43) = Val(TextBox211.Text)
	End Sub
	
	Private Sub TextBox299_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox299.TextChanged
		
		' gdist(43) is stored only while element 43 exists. Otherwise the box shows the stored
		' value.
		If nbar(1, 43) <= 0 Then TextBox299.Text = gdist(43) : Exit Sub
		gdist(43) = Val(TextBox299.Text)
	End Sub
	
	''' <summary>
	''' Controls element 44. It needs element 43 before entry and element 45 unset before removal.
	''' </summary>
	Private Sub TextBox220_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox220.TextChanged
		
		If nbar(1, 43) <= 0 Then TextBox220.Text = "-1" : Exit Sub
		If Val(TextBox220.Text) <= 0 Then GoTo Exitel44
		nbar(1, 44) = Val(TextBox220.Text)
		nodewarning(nbar(1, 44), TextBox220, "1")
		' nel becomes at least 44. A larger value already held is kept.
		If nel < 44 Then nel = 44
		TextBox256.Text = nel
		
		Exit Sub
Exitel44: 
		' Example: when elements 1 to 44 are defined, clearing this box sets nel to 43, and
		' TextBox256 shows 43.
		If nbar(1, 45) <= 0 Then nel = 43 : TextBox220.Text = "-1" : TextBox256.Text = nel : nbar(1, 44) = -1 : Exit Sub
		TextBox220.Text = CSng(nbar(1, 44))
	End Sub
	
	Private Sub TextBox219_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox219.TextChanged
		
		' Locked until element 44 exists. Edits made earlier are replaced with nbar(2,44).
		If nbar(1, 44) <= 0 Then TextBox219.Text = nbar(2, 44) : Exit Sub
		nbar(2, 44) = Val(TextBox219.Text)
		nodewarning(nbar(2, 44), TextBox219, "0")
	End Sub
	
	Private Sub TextBox218_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox218.TextChanged
		
		If nbar(1, 44) <= 0 Then TextBox218.Text = Re(44) : Exit Sub
		Re(44) = Val(TextBox218.Text)
	End Sub
	
	Private Sub TextBox217_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox217.TextChanged
		
		If nbar(1, 44) <= 0 Then TextBox217.Text = Area(44) : Exit Sub
		Area(44) = Val(TextBox217.Text)
	End Sub
	
	Private Sub TextBox216_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox216.TextChanged
		
		If nbar(1, 44) <= 0 Then TextBox216.Text = SecI(44) : Exit Sub
		SecI(44) = Val(TextBox216.Text)
	End Sub
	
	Private Sub TextBox300_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox300.TextChanged
		
		' gdist(44) uses the same guard as the other fields of element 44.
		If nbar(1, 44) <= 0 Then TextBox300.Text = gdist(44) : Exit Sub
		gdist(44) = Val(TextBox300.Text)
	End Sub
	
	''' <summary>
	''' Controls element 45, with guards on elements 44 and 46.
	''' </summary>
	Private Sub TextBox225_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox225.TextChanged
		
		If nbar(1, 44) <= 0 Then TextBox225.Text = "-1" : Exit Sub
		If Val(TextBox225.Text) <= 0 Then GoTo Exitel45
		nbar(1, 45) = Val(TextBox225.Text)
		nodewarning(nbar(1, 45), TextBox225, "1")
		If nel < 45 Then nel = 45
		TextBox256.Text = nel
		
        Exit Sub
Exitel45: 
		' The element is removed only when element 46 is unset. Otherwise the current nbar(1,45)
		' is shown again.
		If nbar(1, 46) <= 0 Then nel = 44 : TextBox225.Text = "-1" : TextBox256.Text = nel : nbar(1, 45) = -1 : Exit Sub
		TextBox225.Text = CSng(nbar(1, 45))
	End Sub
	
	Private Sub TextBox224_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox224.TextChanged
		
		' Second value of element 45, which needs nbar(1,45) > 0.
		If nbar(1, 45) <= 0 Then TextBox224.Text = nbar(2, 45) : Exit Sub
		nbar(2, 45) = Val(TextBox224.Text)
		nodewarning(nbar(2, 45), TextBox224, "0")
	End Sub
	
	Private Sub TextBox223_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox223.TextChanged
		
		If nbar(1, 45) <= 0 Then TextBox223.Text = Re(45) : Exit Sub
		Re(45) = Val(TextBox223.Text)
	End Sub
	
	Private Sub TextBox222_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox222.TextChanged
		
		If nbar(1, 45) <= 0 Then TextBox222.Text = Area(45) : Exit Sub
		Area(45) = Val(TextBox222.Text)
	End Sub
	
	Private Sub TextBox221_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox221.TextChanged
		
		If nbar(1, 45) <= 0 Then TextBox221.Text = SecI(45) : Exit Sub
		SecI(45) = Val(TextBox221.Text)
	End Sub
	
	Private Sub TextBox301_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox301.TextChanged
		
		If nbar(1, 45) <= 0 Then TextBox301.Text = gdist(45) : Exit Sub
		gdist(45) = Val(TextBox301.Text)
	End Sub
	
	''' <summary>
	''' Controls element 46. Entry needs element 45, and removal needs element 47 unset.
	''' </summary>
	Private Sub TextBox230_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox230.TextChanged
		
		If nbar(1, 45) <= 0 Then TextBox230.Text = "-1" : Exit Sub
		If Val(TextBox230.Text) <= 0 Then GoTo Exitel46
		nbar(1, 46) = Val(TextBox230.Text)
		nodewarning(nbar(1, 46), TextBox230, "1")
		If nel < 46 Then nel = 46
		TextBox256.Text = nel
		
        Exit Sub
Exitel46: 
		' If removal succeeds, nel is set directly to 45 rather than decremented. This is
		' consistent because removal is only allowed when 46 is the last element.
		If nbar(1, 47) <= 0 Then nel = 45 : TextBox230.Text = "-1" : TextBox256.Text = nel : nbar(1, 46) = -1 : Exit Sub
		TextBox230.Text = CSng(nbar(1, 46))
	End Sub
	
	Private Sub TextBox229_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox229.TextChanged
		
		' nbar(2,46) is passed to nodewarning with flag "0" after it is stored.
		If nbar(1, 46) <= 0 Then TextBox229.Text = nbar(2, 46) : Exit Sub
		nbar(2, 46) = Val(TextBox229.Text)
		nodewarning(nbar(2, 46), TextBox229, "0")
	End Sub
	
	Private Sub TextBox228_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox228.TextChanged
		
		If nbar(1, 46) <= 0 Then TextBox228.Text = Re(46) : Exit Sub
		Re(46) = Val(TextBox228.Text)
	End Sub
	
	Private Sub TextBox227_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox227.TextChanged
		
		If nbar(1, 46) <= 0 Then TextBox227.Text = Area(46) : Exit Sub
		Area(46) = Val(TextBox227.Text)
	End Sub
	
	Private Sub TextBox226_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox226.TextChanged
		
		If nbar(1, 46) <= 0 Then TextBox226.Text = SecI(46) : Exit Sub
		SecI(46) = Val(TextBox226.Text)
	End Sub
	
	Private Sub TextBox302_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox302.TextChanged
		
		If nbar(1, 46) <= 0 Then TextBox302.Text = gdist(46) : Exit Sub
		gdist(46) = Val(TextBox302.Text)
	End Sub
	
	''' <summary>
	''' Controls element 47, with guards on elements 46 and 48.
	''' </summary>
	Private Sub TextBox235_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox235.TextChanged
		
		If nbar(1, 46) <= 0 Then TextBox235.Text = "-1" : Exit Sub
		If Val(TextBox235.Text) <= 0 Then GoTo Exitel47
		nbar(1, 47) = Val(TextBox235.Text)
		nodewarning(nbar(1, 47), TextBox235, "1")
		If nel < 47 Then nel = 47
		TextBox256.Text = nel
		
        Exit Sub
Exitel47: 
		' Example: with element 48 defined, typing 0 here restores nbar(1,47) into the box, and
		' nel is unchanged.
		If nbar(1, 48) <= 0 Then nel = 46 : TextBox235.Text = "-1" : TextBox256.Text = nel : nbar(1, 47) = -1 : Exit Sub
		TextBox235.Text = CSng(nbar(1, 47))
	End Sub
	
	Private Sub TextBox234_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox234.TextChanged
		
		' Locked until element 47 exists.
		If nbar(1, 47) <= 0 Then TextBox234.Text = nbar(2, 47) : Exit Sub
		nbar(2, 47) = Val(TextBox234.Text)
		nodewarning(nbar(2, 47), TextBox234, "0")
	End Sub
	
	Private Sub TextBox233_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox233.TextChanged
		
		If nbar(1, 47) <= 0 Then TextBox233.Text = Re(47) : Exit Sub
		Re(47) = Val(TextBox233.Text)
	End Sub
	
	Private Sub TextBox232_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox232.TextChanged
		
		If nbar(1, 47) <= 0 Then TextBox232.Text = Area(47) : Exit Sub
		Area(47) = Val(TextBox232.Text)
	End Sub
	
	Private Sub TextBox231_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox231.TextChanged
		
		If nbar(1, 47) <= 0 Then TextBox231.Text = SecI(47) : Exit Sub
		SecI(47) = Val(TextBox231.Text)
	End Sub
	
	Private Sub TextBox303_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox303.TextChanged
		
		If nbar(1, 47) <= 0 Then TextBox303.Text = gdist(47) : Exit Sub
		gdist(47) = Val(TextBox303.Text)
	End Sub
	
	''' <summary>
	''' Controls element 48, with guards on elements 47 and 49.
	''' </summary>
	Private Sub TextBox240_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox240.TextChanged
		
		If nbar(1, 47) <= 0 Then TextBox240.Text = "-1" : Exit Sub
		If Val(TextBox240.Text) <= 0 Then GoTo Exitel48
		nbar(1, 48) = Val(TextBox240.Text)
		nodewarning(nbar(1, 48), TextBox240, "1")
		If nel < 48 Then nel = 48
		TextBox256.Text = nel
		
        Exit Sub
Exitel48: 
		' Removing element 48 sets nbar(1,48) to -1, so the element 49 box locks itself at "-1" on
		' its next edit.
		If nbar(1, 49) <= 0 Then nel = 47 : TextBox240.Text = "-1" : TextBox256.Text = nel : nbar(1, 48) = -1 : Exit Sub
		TextBox240.Text = CSng(nbar(1, 48))
	End Sub
	
	Private Sub TextBox239_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox239.TextChanged
		
		' nbar(2,48) follows the same lock-then-store-then-warn steps.
		If nbar(1, 48) <= 0 Then TextBox239.Text = nbar(2, 48) : Exit Sub
		nbar(2, 48) = Val(TextBox239.Text)
		nodewarning(nbar(2, 48), TextBox239, "0")
	End Sub
	
	Private Sub TextBox238_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox238.TextChanged
		
		If nbar(1, 48) <= 0 Then TextBox238.Text = Re(48) : Exit Sub
		Re(48) = Val(TextBox238.Text)
	End Sub
	
	Private Sub TextBox237_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox237.TextChanged
		
		If nbar(1, 48) <= 0 Then TextBox237.Text = Area(48) : Exit Sub
		Area(48) = Val(TextBox237.Text)
	End Sub
	
	Private Sub TextBox236_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox236.TextChanged
		
		If nbar(1, 48) <= 0 Then TextBox236.Text = SecI(48) : Exit Sub
		SecI(48) = Val(TextBox236.Text)
	End Sub
	
	Private Sub TextBox304_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox304.TextChanged
		
		If nbar(1, 48) <= 0 Then TextBox304.Text = gdist(48) : Exit Sub
		gdist(48) = Val(TextBox304.Text)
	End Sub
	
	''' <summary>
	''' Controls element 49, with guards on elements 48 and 50.
	''' </summary>
	Private Sub TextBox245_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox245.TextChanged
		
		If nbar(1, 48) <= 0 Then TextBox245.Text = "-1" : Exit Sub
		If Val(TextBox245.Text) <= 0 Then GoTo Exitel49
		nbar(1, 49) = Val(TextBox245.Text)
		nodewarning(nbar(1, 49), TextBox245, "1")
		If nel < 49 Then nel = 49
		TextBox256.Text = nel
		
        Exit Sub
Exitel49: 
		' Removal needs element 50 unset, and it lowers nel to 48.
		If nbar(1, 50) <= 0 Then nel = 48 : TextBox245.Text = "-1" : TextBox256.Text = nel : nbar(1, 49) = -1 : Exit Sub
		TextBox245.Text = CSng(nbar(1, 49))
	End Sub
	
	Private Sub TextBox244_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox244.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox244.Text = nbar(2, 49) : Exit Sub
		nbar(2, 49) = Val(TextBox244.Text)
		nodewarning(nbar(2, 49), TextBox244, "0")
	End Sub
	
	Private Sub TextBox243_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox243.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox243.Text = Re(49) : Exit Sub
		Re(49) = Val(TextBox243.Text)
	End Sub
	
	Private Sub TextBox242_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox242.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox242.Text = Area(49) : Exit Sub
		Area(49) = Val(TextBox242.Text)
	End Sub
	
	Private Sub TextBox241_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox241.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox241.Text = SecI(49) : Exit Sub
		SecI(49) = Val(TextBox241.Text)
	End Sub
	
	Private Sub TextBox305_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox305.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox305.Text = gdist(49) : Exit Sub
		gdist(49) = Val(TextBox305.Text)
	End Sub
	
	''' <summary>
	''' Controls element 50. Entry needs element 49, and removal needs element 51 unset.
	''' </summary>
	Private Sub TextBox250_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox250.TextChanged
		
		If nbar(1, 49) <= 0 Then TextBox250.Text = "-1" : Exit Sub
		If Val(TextBox250.Text) <= 0 Then GoTo Exitel50
		nbar(1, 50) = Val(TextBox250.Text)
		nodewarning(nbar(1, 50), TextBox250, "1")
		If nel < 50 Then nel = 50
		TextBox256.Text = nel
		
        Exit Sub
Exitel50: 
		' Element 51 blocks removal here. It must be cleared first through TextBox255.
		If nbar(1, 51) <= 0 Then nel = 49 : TextBox250.Text = "-1" : TextBox256.Text = nel : nbar(1, 50) = -1 : Exit Sub
		TextBox250.Text = CSng(nbar(1, 50))
	End Sub
	
	Private Sub TextBox249_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox249.TextChanged
		
		' Second value of element 50, locked until nbar(1,50) > 0.
		If nbar(1, 50) <= 0 Then TextBox249.Text = nbar(2, 50) : Exit Sub
		nbar(2, 50) = Val(TextBox249.Text)
		nodewarning(nbar(2, 50), TextBox249, "0")
	End Sub
	
	Private Sub TextBox248_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox248.TextChanged
		
		If nbar(1, 50) <= 0 Then TextBox248.Text = Re(50) : Exit Sub
		Re(50) = Val(TextBox248.Text)
	End Sub
	
	Private Sub TextBox247_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox247.TextChanged
		
		If nbar(1, 50) <= 0 Then TextBox247.Text = Area(50) : Exit Sub
		Area(50) = Val(TextBox247.Text)
	End Sub
	
	Private Sub TextBox246_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox246.TextChanged
		
		If nbar(1, 50) <= 0 Then TextBox246.Text = SecI(50) : Exit Sub
		SecI(50) = Val(TextBox246.Text)
	End Sub
	
	Private Sub TextBox306_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox306.TextChanged
		
		' gdist(50) is stored only while element 50 exists.
		If nbar(1, 50) <= 0 Then TextBox306.Text = gdist(50) : Exit Sub
		gdist(50) = Val(TextBox306.Text)
	End Sub
	
	''' <summary>
	''' Controls element 51, the highest element handled here. No later element is checked, so any
	''' non-positive entry always removes it.
	''' </summary>
	Private Sub TextBox255_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox255.TextChanged
		
		If nbar(1, 50) <= 0 Then TextBox255.Text = "-1" : Exit Sub
		' The nodel label takes the place of the ExitelN labels used for the other elements,
		' because there is no restore case.
		If Val(TextBox255.Text) <= 0 Then GoTo nodel
		nbar(1, 51) = Val(TextBox255.Text)
		' As for the other elements, nodewarning checks the new value with flag "1".
		nodewarning(nbar(1, 51), TextBox255, "1")
		' Entering element 51 raises nel to 51, the highest value it reaches in these handlers.
		If nel < 51 Then nel = 51
		TextBox256.Text = nel
		
		Exit Sub
nodel: 
        ' Removal always succeeds for element 51. It sets nel to 50 and marks nbar(1,51) as unset
        ' with -1.
        nel = 50 : TextBox255.Text = "-1" : TextBox256.Text = nel : nbar(1, 51) = -1
		
	End Sub

End Class
