' Wires the main form's portal login button, two tab managers and the application entry point. The
' login handler runs `_seleniumManager.Start` off the UI thread. Each tab manager keeps a
' dictionary from a tab to a navigation page, so the tab control and the navigation frame move
' together. `Main` loads the database connection, builds the main form through `clsStartMain` and
' runs it. `InitializeDapper` makes Dapper map columns to model properties by their `Column`
' attribute names.
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Reflection
Imports tallaLia.Models
Imports cspModCommon.modCommon
Imports cspVarSetup
Imports Dapper
Imports DevComponents.DotNetBar


Partial Public Class frmMain
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements ICancerView


    Private Async Sub btnPortalLogin_Click(sender As Object, e As EventArgs) Handles btnPortalLogin.Click
        ' The button stays disabled while the start call runs on the thread pool, so repeated
        ' clicks cannot start it twice. The UI thread stays responsive during the call.
        btnPortalLogin.Enabled = False
        Dim isOK As Boolean = Await Task.Run(Function() _seleniumManager.Start(True))
        btnPortalLogin.Enabled = True
    End Sub


End Class

Public Class TabManager
    Private ReadOnly _tabStrip As TabStrip
    Private ReadOnly _navFrame As DevExpress.XtraBars.Navigation.NavigationFrame
    ''' <summary>
    ''' Each key is a tab and its value is the page that tab shows; `CreateOrSelectTab` adds at most
    ''' one tab per page.
    ''' </summary>
    Private _mapDict As Dictionary(Of TabItem, DevExpress.XtraBars.Navigation.NavigationPage) = New Dictionary(Of TabItem, DevExpress.XtraBars.Navigation.NavigationPage)()

    Public Sub New(tabStrip As TabStrip, navFrame As DevExpress.XtraBars.Navigation.NavigationFrame)
        _tabStrip = tabStrip
        _navFrame = navFrame
    End Sub

    ''' <summary>
    ''' 탭 생성 혹은 선택
    ''' </summary>
    ''' <param name="text">탭 이름</param>
    ''' <param name="navPage">이동시킬 네비게이션 페이지</param>
    Public Sub CreateOrSelectTab(text As String, navPage As DevExpress.XtraBars.Navigation.NavigationPage)
        Dim tabItem As TabItem = Nothing
        ' This is a reverse lookup by page reference and scans every entry. With no match,
        ' `FirstOrDefault` returns the default pair, whose `Key` is Nothing.
        Dim tuple = _mapDict.Where(Function(kv) kv.Value Is navPage).FirstOrDefault
        If tuple.Key Is Nothing Then
            tabItem = New TabItem With {
                .Text = text
            }
            _tabStrip.Tabs.Add(tabItem)
            _tabStrip.Refresh()
            _mapDict.Add(tabItem, navPage)
            _tabStrip.SelectedTab = tabItem
        Else
            _tabStrip.SelectedTab = tuple.Key
        End If

        ' The page is selected in both branches, so a reused tab also brings its page back.
        _navFrame.SelectedPage = navPage
    End Sub

    ' 탭 아이템 닫기
    Public Sub CloseTabItem(tabItem As TabItem)
        _tabStrip.Tabs.Remove(tabItem)
        ' Removing a tab does not change the page the navigation frame shows.
        _mapDict.Remove(tabItem)
    End Sub

    ' 탭 아이템 클릭
    Public Sub TabChanged(tabItem As TabItem)
        If tabItem IsNot Nothing Then
            Dim navPage As DevExpress.XtraBars.Navigation.NavigationPage = Nothing
            ' If the tab was never registered, `navPage` stays Nothing and the frame's selected
            ' page is set to Nothing.
            _mapDict.TryGetValue(tabItem, navPage)
            _navFrame.SelectedPage = navPage
        End If
    End Sub
End Class

Public Class XTabManager
    Private ReadOnly _Xtab As DevExpress.XtraTab.XtraTabControl
    Private ReadOnly _navFrame As DevExpress.XtraBars.Navigation.NavigationFrame
    Private _mapDict As Dictionary(Of DevExpress.XtraTab.XtraTabPage, DevExpress.XtraBars.Navigation.NavigationPage) = New Dictionary(Of DevExpress.XtraTab.XtraTabPage, DevExpress.XtraBars.Navigation.NavigationPage)()

    Public Sub New(xtab As DevExpress.XtraTab.XtraTabControl, navFrame As DevExpress.XtraBars.Navigation.NavigationFrame)
        _Xtab = xtab
        _navFrame = navFrame
    End Sub

    ''' <summary>
    ''' 탭 생성 혹은 선택
    ''' </summary>
    ''' <param name="text">탭 이름</param>
    ''' <param name="navPage">이동시킬 네비게이션 페이지</param>
    Public Sub CreateOrSelectTab(text As String, navPage As DevExpress.XtraBars.Navigation.NavigationPage)
        Dim tabItem As DevExpress.XtraTab.XtraTabPage = Nothing
        ' Works the same way as `TabManager`: the key is Nothing when no tab holds this page yet.
        Dim tuple = _mapDict.Where(Function(kv) kv.Value Is navPage).FirstOrDefault
        If tuple.Key Is Nothing Then
            tabItem = New DevExpress.XtraTab.XtraTabPage() With {
                .Text = text
            }
            _Xtab.TabPages.Add(tabItem)
            _mapDict.Add(tabItem, navPage)
            _Xtab.SelectedTabPage = tabItem
        Else
            _Xtab.SelectedTabPage = tuple.Key
        End If

        _navFrame.SelectedPage = navPage
    End Sub

    ' 탭 아이템 닫기
    Public Sub CloseTabItem(tabItem As DevExpress.XtraTab.XtraTabPage)
        _Xtab.TabPages.Remove(tabItem)
        _mapDict.Remove(tabItem)
    End Sub

    ' 탭 아이템 클릭
    Public Sub TabChanged(tabItem As DevExpress.XtraTab.XtraTabPage)
        If tabItem IsNot Nothing Then
            Dim navPage As DevExpress.XtraBars.Navigation.NavigationPage = Nothing
            _mapDict.TryGetValue(tabItem, navPage)
            ' Unlike `TabManager`, this version also selects the tab page itself before switching
            ' the frame.
            _Xtab.SelectedTabPage = tabItem
            _navFrame.SelectedPage = navPage
        End If
    End Sub
End Class


Module Main
    ''' <summary>
    ''' Starts as Nothing at startup, so code that reads it must handle Nothing.
    ''' </summary>
    Public MUsrR As clsVarSetup.userRecord = Nothing


    <STAThread>
    Public Sub Main()
        ' The database connection is loaded before the startup class or main form is built.
        DbConLoad(True)

        Dim clsStartMain = New clsStartMain()
        clsStartMain.InitializeMain()
        Dim m_frmMain = clsStartMain.InitializeMainForm(Nothing)
        Application.Run(m_frmMain)
    End Sub

    Friend Sub InitializeDapper()
        ' 프로젝트 내의 메모리 상에 있는 모든 클래스 가져오기
        Dim types = Assembly.GetExecutingAssembly.GetTypes()
        ' Types with no namespace give Nothing through ?., which If turns into False.
        ' StartsWith also accepts a namespace such as "tallaLia.ModelsX".
        Dim modelTypes = types.Where(Function(t) If(t.Namespace?.StartsWith("tallaLia.Models"), False))

        ' 순환(반복)
        For Each modelType In modelTypes
            ' Resolves a column name to the first property whose `ColumnAttribute.Name` equals it.
            ' For example, column "user_id" maps to a property marked `Column("user_id")`. A
            ' column with no such attribute resolves to Nothing and is left unmapped.
            Dim DtoPropertyMap = New CustomPropertyTypeMap(modelType,
                     Function(t, columnName) t.GetProperties().FirstOrDefault(Function(prop) prop.GetCustomAttributes(False).OfType(Of ColumnAttribute)().
                         Any(Function(attr) attr.Name = columnName)))
            ' Replaces Dapper's global map for this type, so it must run before queries that
            ' materialize these models.
            SqlMapper.SetTypeMap(modelType, DtoPropertyMap)
        Next modelType
    End Sub
End Module
