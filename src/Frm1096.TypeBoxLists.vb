' Runs one operation over fixed lists of this form's type boxes: copying each box's text into a
' matching field, calling check on each, or calling checkFormUsed on each. The lists grow in that
' order, from the twenty 1098 and 1099 boxes to those plus CW2G and the three 5498 boxes, then
' plus C3921 and C3922.
Partial Public Class Frm1096
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is overwritten with the box's current text, giving a snapshot taken at the moment
    ''' of the call.
    ''' </summary>
    Public Sub save_value()
        C_1098 = C1098.text
        C_1098C = C1098C.text
        C_1098E = C1098E.text
        C_1098T = C1098T.text
        C_1099A = C1099A.text
        C_1099B = C1099B.text
        C_1099C = C1099C.text
        C_1099CAP = C1099CAP.text
        C_1099DIV = C1099DIV.text
        C_1099G = C1099G.text
        C_1099H = C1099H.text
        C_1099INT = C1099INT.text
        C_1099LTC = C1099LTC.text
        C_1099MISC = C1099MISC.text
        C_1099OID = C1099OID.text
        C_1099PATR = C1099PATR.text
        C_1099Q = C1099Q.text
        C_1099R = C1099R.text
        C_1099S = C1099S.text
        C_1099SA = C1099SA.text

    End Sub

    ''' <summary>
    ''' Makes twenty-four calls in the listed order, and no box is skipped because of another box's
    ''' result.
    ''' </summary>
    Public Sub check_formsisfilled()
        check(C1098)
        check(C1098C)
        check(C1098E)
        check(C1098T)
        check(C1099A)
        check(C1099B)
        check(C1099C)
        check(C1099CAP)
        check(C1099DIV)
        check(C1099G)
        check(C1099H)
        check(C1099INT)
        check(C1099LTC)
        check(C1099MISC)
        check(C1099OID)
        check(C1099PATR)
        check(C1099Q)
        check(C1099R)
        check(C1099S)
        check(C1099SA)
        check(CW2G)

        check(C5498)
        check(C5498SA)
        check(C5498ESA)

    End Sub

    Public Sub checkForm1099s()

        checkFormUsed(C1098)
        checkFormUsed(C1098C)
        checkFormUsed(C1098E)
        checkFormUsed(C1098T)
        checkFormUsed(C1099A)
        checkFormUsed(C1099B)
        checkFormUsed(C1099C)
        checkFormUsed(C1099CAP)
        checkFormUsed(C1099DIV)
        checkFormUsed(C1099G)
        checkFormUsed(C1099H)
        checkFormUsed(C1099INT)
        checkFormUsed(C1099LTC)
        checkFormUsed(C1099MISC)
        checkFormUsed(C1099OID)
        checkFormUsed(C1099PATR)
        checkFormUsed(C1099Q)
        checkFormUsed(C1099R)
        checkFormUsed(C1099S)
        checkFormUsed(C1099SA)
        checkFormUsed(CW2G)

        checkFormUsed(C5498)
        checkFormUsed(C5498SA)
        checkFormUsed(C5498ESA)

        ' These two boxes are passed only to checkFormUsed, bringing it to twenty-six calls.
        checkFormUsed(C3921)
        checkFormUsed(C3922)
    End Sub

End Class
