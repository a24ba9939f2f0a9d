Imports System.Windows.Forms

Public Class SEARCHhlp
    ''' <summary>
    ''' Operator characters that a user may type at the start of, or inside, a search value;
    ''' GetCriteria reads them to choose the comparison used in the filter.
    ''' </summary>
    Const opLike As String = "*"
    Const opEqual As String = "="
    Const opGreater As String = ">"
    Const opLess As String = "<"
    Const opGrEq1 As String = ">="
    Const opGrEq2 As String = "=>"
    Const opLessEq1 As String = "<="
    Const opLessEq2 As String = "=<"
    Const opOr As String = "|"
    Const OpBtw As String = ":"

    ''' <summary>
    ''' The panels whose child controls are scanned; each one is indexed from zero and must expose
    ''' Controls.
    ''' </summary>
    Private pFormPanel() As Object
    Private pDsFilter As String = ""
    ''' <summary>
    ''' These hold the current control's Tag prefix, field name and raw value; GetFilterString sets
    ''' them before each call to GetCriteria, which reads them instead of taking parameters.
    ''' </summary>
    Private vTag, vFldName, vFldVal As String

    ''' <summary>
    ''' ReDim Preserve resizes the array to pCount + 1 elements, so panels must be assigned in
    ''' rising index order; assigning index 0 after index 2 cuts the array back to one element. At
    ''' least one panel must be set before any other member runs, because an unset array has no
    ''' Length.
    ''' </summary>
    Default Public WriteOnly Property FormPanel(ByVal pCount As Integer) As Object
        Set(ByVal value As Object)
            ReDim Preserve pFormPanel(pCount)
            pFormPanel(pCount) = value
        End Set
    End Property

    ''' <summary>
    ''' Each read rebuilds the filter from the controls' current contents, so a value written
    ''' through Set is replaced on the next read.
    ''' </summary>
    Property DsFilter() As String
        Get
            Call GetFilterString()
            Return pDsFilter
        End Get
        Set(ByVal value As String)
            pDsFilter = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before RefreshFilter or DsFilter. It writes each bound control's Tag as
    ''' "prefix#fieldname", and the other methods rely on that format. T is text, D is date, N is
    ''' other numeric types, LT and LN are lookups on string and non-string fields, R is a radio
    ''' group and B is a check box.
    ''' </summary>
    Public Sub SetSearchControls()
        Dim ctlVT As Windows.Forms.Control
        Dim ctlBind As Binding
        Dim ctlBindSrc As BindingSource
        Dim ctlDS As DataSet
        Dim ctlTBL As String

        Dim ctlClassType, ctlFldName, ctlFldType As String
        ctlVT = Nothing : ctlBind = Nothing : ctlBindSrc = Nothing : ctlDS = Nothing : ctlTBL = Nothing
        ctlClassType = Nothing : ctlFldName = Nothing : ctlFldType = Nothing

        Dim x As Integer
        For x = 0 To pFormPanel.Length - 1
            For Each ctlVT In pFormPanel(x).Controls
                If ctlVT.GetType().ToString() = "System.Windows.Forms.Label" Then
                    Continue For                                  'Dont treat Label Class.
                End If

                ' Only controls bound by their EditValue property become search fields; unbound
                ' controls keep their Tag.
                ctlBind = ctlVT.DataBindings("EditValue")        ' Try to get binding information of the control.
                If IsNothing(ctlBind) Then                       ' We treat the control only if there is a binding information 
                    Continue For
                End If

                ' The binding source must be a BindingSource whose DataSource is a DataSet, with
                ' DataMember naming the table. The column is looked up there to get its name and
                ' .NET type.
                ctlBindSrc = ctlBind.DataSource : ctlDS = ctlBindSrc.DataSource     ' Get binding dataset
                ctlFldName = ctlDS.Tables(ctlBindSrc.DataMember).Columns(ctlBind.BindingMemberInfo.BindingField).ColumnName  ' Get fieldname
                ctlFldType = ctlDS.Tables(ctlBindSrc.DataMember).Columns(ctlBind.BindingMemberInfo.BindingField).DataType.ToString()  'Get field type

                ctlClassType = ctlVT.GetType().ToString()

                Select Case ctlClassType
                    Case "DevExpress.XtraEditors.TextEdit"
                        If ctlFldType = "System.String" Then
                            ctlVT.Tag = "T#" & ctlFldName
                        ElseIf ctlFldType = "System.DateTime" Then
                            ctlVT.Tag = "D#" & ctlFldName
                        Else
                            ctlVT.Tag = "N#" & ctlFldName
                        End If
                        ' Only plain text edits have their mask cleared; memo and lookup controls
                        ' keep their settings.
                        Call SetControl(ctlVT)

                    Case "DevExpress.XtraEditors.MemoEdit"
                        ctlVT.Tag = "T#" & ctlFldName

                    Case "DevExpress.XtraEditors.LookUpEdit"
                        If ctlFldType = "System.String" Then
                            ctlVT.Tag = "LT#" & ctlFldName
                        Else
                            ctlVT.Tag = "LN#" & ctlFldName
                        End If

                    Case "DevExpress.XtraEditors.RadioGroup"
                        ctlVT.Tag = "R#" & ctlFldName

                    Case "DevExpress.XtraEditors.CheckEdit"
                        ctlVT.Tag = "B#" & ctlFldName

                        Dim chkbox As DevExpress.XtraEditors.CheckEdit = DirectCast(ctlVT, DevExpress.XtraEditors.CheckEdit)
                        ' The indeterminate state stands for "no criterion", and GetFilterString
                        ' skips check boxes in this state.
                        chkbox.CheckState = CheckState.Indeterminate
                End Select
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removing the length limit and mask lets text such as "&gt;=10", "a|b" or "Jo*" be typed. A
    ''' numeric or date mask would not accept it.
    ''' </summary>
    Private Sub SetControl(ByVal vc As Windows.Forms.Control)
        With DirectCast(vc, DevExpress.XtraEditors.TextEdit)
            .Properties.MaxLength = 0
            .Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            .Properties.Mask.EditMask = ""
        End With
    End Sub

    ''' <summary>
    ''' Clears every tagged control that has text so that it adds nothing to the next filter.
    ''' Lookups lose their EditValue and radio groups lose their selection.
    ''' </summary>
    Public Sub RefreshFilter()
        Dim vt As Windows.Forms.Control
        Dim vType As String = Nothing
        Dim vf() As String
        vf = Nothing
        Dim x As Integer
        For x = 0 To pFormPanel.Length - 1
            For Each vT In pFormPanel(x).Controls
                vType = Nothing
                With vt
                    If .Tag <> "" And Trim(.Text) <> "" Then
                        vf = Split(.Tag, "#")

                        vType = vf(0)

                        Select Case vType
                            Case "T", "N", "D"
                                .Text = ""
                            Case "LN", "LT"
                                DirectCast(vT, DevExpress.XtraEditors.LookUpEdit).EditValue = Nothing
                            Case "R"
                                DirectCast(vT, DevExpress.XtraEditors.RadioGroup).SelectedIndex = -1
                        End Select
                    End If
                    ' vType is set only inside the non-empty branch above, so a check box is reset
                    ' only when its Text is not blank.
                    If vType = "B" Then
                        Dim CHK_CTL As DevExpress.XtraEditors.CheckEdit = DirectCast(vT, DevExpress.XtraEditors.CheckEdit)
                        CHK_CTL.CheckState = CheckState.Indeterminate
                    End If
                End With
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds pDsFilter from scratch by appending one criterion per filled control through
    ''' GetCriteria. Empty text, a null lookup, an unselected radio group or an indeterminate check
    ''' box are skipped.
    ''' </summary>
    Private Sub GetFilterString()
        Dim vt As Windows.Forms.Control
        Dim vf() As String
        Dim x As Integer = 0

        pDsFilter = ""
        For x = 0 To pFormPanel.Length - 1
            For Each vt In pFormPanel(x).Controls
                If vt.GetType().ToString() = "System.Windows.Forms.Label" Then
                    Continue For
                End If

                If vt.Tag <> "" Then
                    vf = Split(vt.Tag, "#")                'Split the Tag property, seperating the Field type and field.
                    vTag = vf(0)
                    vFldName = vf(1)

                    Select Case vTag
                        Case "B"
                            Dim CHK_CTL As DevExpress.XtraEditors.CheckEdit = DirectCast(vt, DevExpress.XtraEditors.CheckEdit)
                            If CHK_CTL.CheckState <> CheckState.Indeterminate Then
                                ' The check state becomes an integer, 0 for unchecked and 1 for
                                ' checked. Continue For then prevents the second GetCriteria call
                                ' at the end of the loop.
                                vFldVal = CType(CHK_CTL.CheckState, Integer)
                                Call GetCriteria()
                            End If
                            Continue For
                        Case "T", "N", "D"
                            If vt.Text = "" Then Continue For
                            vFldVal = vt.Text

                        Case "LN", "LT"
                            Dim CMB_CTL As DevExpress.XtraEditors.LookUpEdit = DirectCast(vt, DevExpress.XtraEditors.LookUpEdit)
                            If IsNothing(CMB_CTL.EditValue) OrElse IsDBNull(CMB_CTL.EditValue) Then Continue For
                            ' The lookup's key value is looked up from its display text, so the
                            ' filter compares the key column and not the shown text.
                            vFldVal = CMB_CTL.Properties.GetKeyValueByDisplayText(CMB_CTL.Text)

                        Case "R"
                            Dim RDG_CTL As DevExpress.XtraEditors.RadioGroup = DirectCast(vt, DevExpress.XtraEditors.RadioGroup)
                            If RDG_CTL.SelectedIndex = -1 Then Continue For
                            vFldVal = RDG_CTL.Text
                    End Select
                    Call GetCriteria()
                End If
            Next
        Next
        pDsFilter = Trim(pDsFilter)
    End Sub

    ''' <summary>
    ''' Appends one condition to pDsFilter in the form "[field] sign value", joined by " And " after
    ''' the first. For example, an N#Price box holding "&gt;=10" gives the sign "&gt;=" and the
    ''' value "10", so the result is "[Price]&gt;=10". A following T#Name box holding "Jo*" then
    ''' adds " And [Name] Like 'Jo%'".
    ''' </summary>
    Private Sub GetCriteria()
        Dim vCriteria As String, vCriVal As Object, vSign As String
        Dim vVal, vCriteria1 As String
        Dim vOpen As String = ""
        Dim y, p As Integer

        vVal = Trim(vFldVal)
        vCriteria1 = Left(vVal, 1)
        vSign = "" : vCriVal = Nothing

        ' Check box, lookup and radio values skip operator parsing and always compare with " = ".
        If vTag = "B" Or vTag = "LN" Or vTag = "LT" Or vTag = "R" Then
            vCriVal = vFldVal
        Else
            Select Case vCriteria1
                Case opEqual, opGreater, opLess
                    ' A two-character operator is tested first. For ">=5", Left gives ">=", so the
                    ' value becomes "5"; for ">5", the sign is ">" and the value is "5".
                    vCriteria1 = Left(vVal, 2)

                    If vCriteria1 = opGrEq1 Or vCriteria1 = opGrEq2 Or vCriteria1 = opLessEq1 Or vCriteria1 = opLessEq2 Then
                        vVal = Trim(Mid(vVal, 3))
                        vSign = vCriteria1
                    Else
                        vSign = Left(vVal, 1)
                        vVal = Trim(Mid(vVal, 2))
                    End If
                    vCriVal = mConvertValue(vTag, vVal)
                Case Else
                    p = InStr(1, vVal, opOr)                                        'Checks whether there is an OR sign in the criteria object.
                    ' The test is p > 1, so a leading "|" is not treated as an OR list. For T#Name
                    ' with "a|b", the parts become 'a' and 'b', giving "([Name]='a' OR Name='b')"
                    ' once the opening bracket and field are prepended.
                    If p > 1 Then
                        vCriVal = ""
                        vSign = opEqual
                        Dim vParts() As String
                        vParts = Split(vVal, opOr)
                        For y = 0 To vParts.Length - 1
                            vParts(y) = mConvertValue(vTag, vParts(y))
                            If vCriVal = "" Then
                                vCriVal = vParts(y)
                            Else
                                vCriVal = vCriVal & " OR " & vFldName & vSign & vParts(y)
                            End If
                        Next y
                        vOpen = "("
                        vCriVal = vCriVal & ")"
                    Else                                                            'No OR sign in the criteria object
                        p = InStr(1, vVal, opLike)
                        ' Every asterisk becomes the % wildcard, so "*son" turns into "%son" and
                        ' is compared with Like.
                        If p > 0 Then                                               'Asterisk found in criteria string, searching like
                            vVal = Replace(vVal, opLike, "%")                          'Replace asterisk with percent sign
                            vSign = " Like "
                        End If
                        vCriVal = mConvertValue(vTag, vVal)

                    End If
            End Select
        End If
        If pDsFilter = "" Then
            vCriteria = ""
        Else
            vCriteria = " And "
        End If
        ' Thus the full search string would be criteria + fieldname + searchstring, req to format the search string in sql syntax format and data/num/text

        If vSign = "" Then vSign = " = "
        ' Lookup-text and radio values were kept raw above, so they are quoted here. For check
        ' boxes and numeric lookups the raw value is used as it is.
        If vTag = "LT" Or vTag = "R" Then vCriVal = mConvertValue(vTag, vCriVal)
        pDsFilter = pDsFilter & vCriteria & vOpen & "[" & vFldName & "]" & vSign & vCriVal
    End Sub

    ''' <summary>
    ''' A date or number that cannot be parsed becomes the literal NULL, so the resulting condition
    ''' compares the field with NULL.
    ''' </summary>
    Private Function mConvertValue(ByVal cTag As String, ByVal cVal As Object) As Object
        Dim cRtn As Object = Nothing
        Select Case cTag
            Case "T", "LT", "R"
                cRtn = cvTxtToDB(cVal)
            Case "D"
                If IsDate(cVal) Then
                    cRtn = cvDateToDB(cVal)
                Else
                    cRtn = "NULL"
                    Return cRtn
                End If
            Case "N", "C", "H"
                If IsNumeric(cVal) Then
                    cRtn = cvNumToDB(cVal)
                Else
                    cRtn = "NULL"
                    Return cRtn
                End If
        End Select
        Return cRtn
    End Function

    ''' <summary>
    ''' Empty text also becomes NULL; otherwise each single quote is doubled and the result is
    ''' wrapped in single quotes.
    ''' </summary>
    Private Function cvTxtToDB(ByVal T As String) As String
        If IsDBNull(T) Or IsNothing(T) Or T = "" Then
            cvTxtToDB = "NULL"
        Else
            T = Trim(T)
            cvTxtToDB = Replace(T, """", "'")
            cvTxtToDB = Replace(T, "'", "''")
            cvTxtToDB = "'" & cvTxtToDB & "'"
        End If
    End Function

    ''' <summary>
    ''' Every dot is removed and then the first comma becomes a dot. For example, "1.234,5" becomes
    ''' "1234,5" and then "1234.5".
    ''' </summary>
    Private Function cvNumToDB(ByVal n As String) As String
        Dim ln As Integer = Len(n)
        Dim p As Integer
        Do
            p = InStr(1, n, ".")
            If p > 0 Then
                n = Left(n, p - 1) & Mid(n, p + 1)
            End If
        Loop While p > 0

        p = InStr(1, n, ",")
        If p > 0 Then Mid(n, p, 1) = "."
        cvNumToDB = n
    End Function

    ''' <summary>
    ''' The parsed date is turned back into a string with the current culture's date format and
    ''' wrapped in single quotes.
    ''' </summary>
    Private Function cvDateToDB(ByVal D As Object) As String
        Dim _dat As Date
        _dat = CDate(D)
        cvDateToDB = "'" & _dat & "'"

    End Function

End Class
