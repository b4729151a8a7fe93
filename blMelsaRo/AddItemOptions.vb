' Holds the options for adding an item to the DSR table and works out the number the new item will
' get. Callers set ItemNumAfter, ItemLevel and subHeadNo through the properties, then call
' GenerateNewItemNum. It picks one of three numbering schemes: the next numeric item after a
' subhead's last row, the next letter-suffixed sibling, or the first free numeric sub-item. It
' writes the result back into newItemNum, subHeadNo and ItemType, so read those properties only
' after it runs.
Imports System.Windows.Forms

Public Class AddItemOptions
    Private ItemNumAfter As String = String.Empty '(AfterLastItem, 1.1.1)
    Private newItemNum As String = String.Empty
    Private isRateItem As Boolean
    Private subHeadNo As Integer = 0
    Private ItemType As Integer
    Private ItemLevel As Boolean
    Private SortBy As String
    Public Description As String
    Public Rate As Decimal
    Public UnitMod As Integer
    Public Unit As String
    Public DetCostFor As String
    Public nDetCostFor As Double
    Public NDecimal As Integer
    Public Costfor As String
    Public UserTotal As Boolean
    Public WCCPOH As Integer


    Public Property SortByProperty() As String
        Get
            Return SortBy
        End Get
        Set(ByVal Value As String)
            SortBy = Value
        End Set
    End Property

    Public Property ItemLevelProperty() As Boolean
        Get
            Return ItemLevel
        End Get
        Set(ByVal Value As Boolean)
            ItemLevel = Value
        End Set
    End Property

    Public Property ItemNumAfterProperty() As String
        Get
            Return ItemNumAfter
        End Get
        Set(ByVal Value As String)
            ItemNumAfter = Value
        End Set
    End Property

    Public Property NewItemNumProperty() As String
        Get
            Return newItemNum
        End Get
        Set(ByVal Value As String)
            newItemNum = Value
        End Set
    End Property
    Public Property IsRateItemProperty() As Boolean
        Get
            Return isRateItem
        End Get
        Set(ByVal Value As Boolean)
            isRateItem = Value
        End Set
    End Property

    Public Property SubHeadNoProperty() As Integer
        Get
            Return subHeadNo
        End Get
        Set(ByVal Value As Integer)
            subHeadNo = Value
        End Set
    End Property

    Public Property ItemTypeProperty() As Integer
        Get
            Return ItemType
        End Get
        Set(ByVal Value As Integer)
            ItemType = Value
        End Set
    End Property

    Public Sub GenerateNewItemNum()
        Dim abc As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim newItemNum As String

        ' Uppercased so the keyword test and the letter lookups below match whatever case was
        ' given.
        Dim handledNum As String = ItemNumAfter.ToUpper
        If handledNum = "AFTERLASTITEM" Then
            newItemNum = getAfterLastItem(subHeadNo)
        Else
            Dim lastNumInSameSubHead As String = ""
            newItemNum = ""
            Dim stGen As String = handledNum
            ' At item level, trailing letters are stripped to find the numeric stem, e.g. 1.2B
            ' gives 1.2. If every character is a letter, the whole string stays the stem.
            If ItemLevelProperty Then
                For c As Integer = handledNum.Length - 1 To 0 Step -1
                    If abc.IndexOf(handledNum.Substring(c, 1)) < 0 Then
                        stGen = handledNum.Substring(0, c + 1)
                        Exit For
                    End If
                Next
            ElseIf Not ItemLevelProperty Then
                ' Otherwise the chosen item gets a numeric child, and the letter logic below is
                ' skipped.
                newItemNum = GetSubItemNum(handledNum)
                GoTo GetSubHeadNum
            End If
            ' Quotes are doubled so the stem can sit inside the LIKE filter. Rows come back in
            ' SortBy order, so the last match kept below is the last sibling.
            Dim rows() As DataRow = dsEstMaster.DSR.Select("ItemNum like '" & stGen.Replace("'", "''") & "%'", "SortBy", DataViewRowState.CurrentRows)
            Dim curItemNum As String = ""
            Dim genItemNumLen As Integer = stGen.Length
            For Each lItem As DataRow In rows
                curItemNum = CType(lItem.Item("ItemNum"), String)
                curItemNum = curItemNum.ToUpper
                ' A row counts as a sibling only if it has no further dot after the stem and has a
                ' letter right after it. So for stem 1.2, 1.2B qualifies while 1.2.1 and 1.23 do
                ' not.
                If curItemNum.IndexOf("."c, genItemNumLen) < 0 Then
                    If curItemNum.Length > genItemNumLen Then
                        If abc.IndexOf(curItemNum.Substring(genItemNumLen, 1)) >= 0 Then
                            lastNumInSameSubHead = curItemNum 'get the last item number in subhead
                        End If
                    End If
                End If
            Next
            ' The suffix starts at J when no sibling exists. Otherwise the final letter steps on:
            ' 1.2K becomes 1.2L, and a final Z gains a trailing A, so 1.2Z becomes 1.2ZA.
            If lastNumInSameSubHead = "" Then
                newItemNum = stGen & "J"
            Else
                newItemNum = lastNumInSameSubHead
                Dim alphaIndex As Integer = abc.IndexOf(lastNumInSameSubHead.Substring(lastNumInSameSubHead.Length - 1, 1))
                If alphaIndex < 0 Then
                    newItemNum = lastNumInSameSubHead & "J"
                ElseIf alphaIndex = 25 Then
                    newItemNum = lastNumInSameSubHead & "A"
                Else
                    newItemNum = lastNumInSameSubHead.Substring(0, lastNumInSameSubHead.Length - 1) & abc.Substring(alphaIndex + 1, 1)
                End If
            End If
        End If
GetSubHeadNum:
        NewItemNumProperty = newItemNum
        ' The subhead is replaced only when the derived number exists in the master database;
        ' otherwise the caller's value stays.
        Dim subHead As Integer = oMasterDB.GetSubHeadNo(newItemNum)
        If oMasterDB.IsSubHeadNoExists(subHead) Then SubHeadNoProperty = subHead
        ItemTypeProperty = CustomControls.DSRitem.NonScheduleItems
    End Sub

    ''' <summary>
    ''' Formats the current subhead as its number, a dash and its name. It returns a single space if
    ''' the lookup or formatting throws.
    ''' </summary>
    Public Function GetSubHeadName() As String

        Dim foundRow As DataRow
        Try
            foundRow = dsEstMaster.SubHeads.FindBySubHeadNo(subHeadNo)
            Return subHeadNo & "-" & foundRow("SubHeadName")
        Catch ex As Exception
            Return " "
        End Try
    End Function

    Private Function getAfterLastItem(ByVal pSubHeadNo As Integer)
        Dim lastNum As String = "0"
        Try
            ' The last row by SortBy in the subhead decides the next number. For 5.12B, the part
            ' after the dot is cut back to its last digit, giving 12, so the result is 5.13.
            Dim foundRows() As DataRow = dsEstMaster.DSR.Select("SubHeadNo=" & pSubHeadNo, "SortBy", DataViewRowState.CurrentRows)
            If foundRows.Length > 0 Then
                Dim lastItemNum As String = CType(foundRows.GetValue(foundRows.Length - 1).Item("ItemNum"), String)
                Dim lastSubItemNum As String
                Dim arrItemNum() As String = lastItemNum.Split(".")
                ' Without a dot, lastNum stays 0 and the result ends in .1. An empty subhead also
                ' gives subhead.1, and any exception gives 0.
                If arrItemNum.Length > 1 Then lastSubItemNum = arrItemNum.GetValue(1) Else lastSubItemNum = ""
                For r As Integer = lastSubItemNum.Length - 1 To 0 Step -1
                    If IsNumeric(lastSubItemNum.Substring(r, 1)) Then
                        lastNum = lastSubItemNum.Substring(0, r + 1)
                        Exit For
                    End If
                Next
                Return CType(arrItemNum.GetValue(0), String) & "." & CType(Integer.Parse(lastNum) + 1, String)
            Else
                Return CType(pSubHeadNo, String) & "." & 1
            End If
        Catch ex As Exception
            Return "0"
        End Try
    End Function

    Private Function GetSubItemNum(ByVal pItemNum As String)
        ' Tries pItemNum.1 upward and returns the first number not already in DSR. If all 1000 are
        ' taken, it warns and returns .1001 without checking it.
        For r As Integer = 1 To 1000
            Dim pItemNumSub As String

            pItemNumSub = pItemNum & "." & CType(r, String)
            Dim foundRow As DataRow = dsEstMaster.DSR.FindByItemNum(pItemNumSub)
            If foundRow Is Nothing Then
                Return pItemNumSub
            End If
        Next
        MessageBox.Show("Could not generate subitemnum")
        Return pItemNum & ".1001"
    End Function
End Class
