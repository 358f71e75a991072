Imports System.Xml.Serialization
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Windows.Forms

Namespace Sage


Partial Public Class SageConnector

    ''' <summary>
    ''' Maps the interface version and the edition code reported by the open workspace onto this
    ''' class's three-value ProgramType: Accounts, AccountsPlus or AccountsProfessional. Version
    ''' only chooses which library's enum the code is compared against; the returned value always
    ''' comes from this class's own ProgramType. Workspace is read only when Version is 10 to 30, so
    ''' it must be available for those versions.
    ''' </summary>
    Public Function GetProgramType(ByVal Version As Object) As ProgramType
        ' Version is compared by value against the integer cases in order, so a Version of 15
        ' selects the SageDataObject150 branch. The first matching case returns, and nothing after
        ' it is evaluated.
        Select Case Version
            ' For versions 10 to 14 only Account, Accplus and Fincon are mapped. Any other code
            ' the workspace reports falls to Case Else and becomes AccountsProfessional.
            Case 10
                ' Each branch compares Workspace.ProgramType against the ProgramTypes enum from
                ' the interop library with the same number. For example, 10 uses SageDataObject100
                ' and 23 uses SageDataObject230. The libraries define separate enums, so
                ' supporting a further version means adding a branch that uses that version's own
                ' library.
                Select Case Workspace.ProgramType
                    ' VB tests these Case clauses from the top and stops at the first one equal to
                    ' the code. Workspace.ProgramType is evaluated only once for the whole inner
                    ' Select, so every clause compares the same value. If two library members ever
                    ' shared a numeric value, only the earlier clause could be reached.
                    Case SageDataObject100.ProgramTypes.sdoProgramAccount
                        ' ProgramType in the Return is this class's own enum, not the library's
                        ' ProgramTypes. The Workspace property of the same name holds the library
                        ' code, and the two are never compared directly.
                        Return ProgramType.Accounts
                    ' Within versions 10 to 14 this is the only code that produces AccountsPlus. A
                    ' workspace on one of those versions that reports any other code gets Accounts
                    ' or AccountsProfessional instead.
                    Case SageDataObject100.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    ' Fincon gives the same value that Case Else would, so deleting this clause
                    ' would not change today's result. With it in place, Fincon stays professional
                    ' even if the default below is altered.
                    Case SageDataObject100.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    ' An edition code that this branch does not list becomes AccountsProfessional.
                    ' The same default closes every version branch, so the method always returns
                    ' one of the three values and never signals an unknown edition.
                    Case Else
                        ' Worked example: under Version 10, an Instant edition code has no clause
                        ' in this branch, so it reaches this line and returns
                        ' AccountsProfessional. Under Version 15 the same edition returns
                        ' Accounts.
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 11 repeats the three-code mapping of version 10 against the
            ' SageDataObject110 enum. For example, a workspace reporting that library's Accplus
            ' code returns AccountsPlus.
            Case 11
                Select Case Workspace.ProgramType
                    ' A match only means something when Version names the library whose codes the
                    ' workspace actually reports. Passing the wrong Version compares the code
                    ' against another library's members, and an unmatched code quietly becomes
                    ' AccountsProfessional.
                    Case SageDataObject110.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject110.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject110.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 12 follows the same pattern with SageDataObject120: three codes are named,
            ' and any other code the workspace reports becomes AccountsProfessional.
            Case 12
                Select Case Workspace.ProgramType
                    Case SageDataObject120.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject120.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject120.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 13 uses SageDataObject130 the same way. For instance, that library's Account
            ' code returns Accounts and its Fincon code returns AccountsProfessional.
            Case 13
                Select Case Workspace.ProgramType
                    Case SageDataObject130.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject130.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject130.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 14 is the last branch that names only three codes. Book, ClientMgr, Instant,
            ' Instplus and StartUp editions reported under this version all fall to its Case Else
            ' and return AccountsProfessional.
            Case 14
                Select Case Workspace.ProgramType
                    Case SageDataObject140.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject140.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject140.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Starting with this branch, the Accounts result can come from three codes rather than
            ' one, and AccountsPlus from two rather than one.
            Case 15
                ' From version 15 onward the branch also maps Book, ClientMgr, Instant, Instplus
                ' and StartUp. Each of these still resolves to one of the same three return
                ' values.
                Select Case Workspace.ProgramType
                    ' The clauses are grouped by library code, not by result, so the same return
                    ' value appears several times. Reordering them changes nothing while the eight
                    ' members hold distinct values.
                    Case SageDataObject150.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject150.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    ' In this branch three codes, Fincon, Book and ClientMgr, map to
                    ' AccountsProfessional explicitly, and Case Else adds every unlisted code to
                    ' the same result.
                    Case SageDataObject150.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    ' Book maps to the professional edition, the same as Fincon.
                    Case SageDataObject150.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    ' ClientMgr also maps to the professional edition. It is listed explicitly
                    ' even though Case Else would give the same result, so the mapping stays
                    ' visible if the default changes.
                    Case SageDataObject150.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    ' Instant maps to the standard edition, the same as Account.
                    Case SageDataObject150.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    ' Instplus maps to the plus edition, the same as Accplus.
                    Case SageDataObject150.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    ' StartUp maps to the standard edition, the same as Account and Instant.
                    Case SageDataObject150.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    ' Reached for a code that is not among the eight listed above, for example a
                    ' value that a newer library adds to its enum.
                    Case Else
                        ' Every clause in both Select blocks ends in Return, so the function never
                        ' reaches End Function. A new clause or branch without a Return would let
                        ' control fall through and return ProgramType's default, the enum's zero
                        ' value, instead of a chosen edition.
                        Return ProgramType.AccountsProfessional
                End Select
            ' Example: Version 16 with a workspace reporting the SageDataObject160 Instplus code
            ' passes over the earlier version cases and the first six clauses of this branch, then
            ' returns AccountsPlus.
            Case 16
                ' Versions 16 to 30 repeat the version 15 mapping exactly. If the result for one
                ' edition code changes, every branch from 15 to 30 must be changed the same way,
                ' or the answer will depend on the installed interface version.
                Select Case Workspace.ProgramType
                    ' This branch names the same eight members as version 15, so the
                    ' SageDataObject160 library must define each of them for the code to compile.
                    ' The same holds for every later branch and its own library.
                    Case SageDataObject160.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject160.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject160.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject160.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject160.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject160.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject160.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject160.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 17 selects the SageDataObject170 enum. A workspace reporting that library's
            ' StartUp code, for example, returns Accounts.
            Case 17
                Select Case Workspace.ProgramType
                    Case SageDataObject170.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject170.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject170.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject170.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject170.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject170.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject170.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject170.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 18 uses SageDataObject180. For example, its Book code returns
            ' AccountsProfessional, the same result as an unrecognised code.
            Case 18
                Select Case Workspace.ProgramType
                    Case SageDataObject180.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject180.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject180.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject180.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject180.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject180.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject180.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject180.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 19 uses SageDataObject190. For example, its ClientMgr code returns
            ' AccountsProfessional, so callers cannot tell a ClientMgr workspace from a Fincon one
            ' by this result.
            Case 19
                Select Case Workspace.ProgramType
                    Case SageDataObject190.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject190.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject190.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject190.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject190.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject190.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject190.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject190.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version is an Object, so each Case test is a late-bound numeric comparison. A boxed
            ' Short or Double holding 20 selects this branch just as an Integer 20 does, while
            ' 20.5 equals no case and falls to the outer Case Else.
            Case 20
                Select Case Workspace.ProgramType
                    Case SageDataObject200.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject200.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject200.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject200.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject200.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject200.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject200.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject200.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 21 compares against SageDataObject210. For example, its Instant code returns
            ' Accounts, matching the result of its Account code.
            Case 21
                Select Case Workspace.ProgramType
                    Case SageDataObject210.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject210.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject210.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject210.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject210.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject210.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject210.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject210.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 22 uses SageDataObject220. The result is not stored anywhere, so each call
            ' reads Workspace.ProgramType afresh and follows whatever workspace is current when it
            ' runs.
            Case 22
                Select Case Workspace.ProgramType
                    Case SageDataObject220.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject220.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject220.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject220.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject220.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject220.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject220.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject220.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 23 uses SageDataObject230. For example, its Accplus code returns
            ' AccountsPlus, just as its Instplus code does.
            Case 23
                Select Case Workspace.ProgramType
                    Case SageDataObject230.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject230.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject230.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject230.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject230.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject230.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject230.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject230.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 24 uses SageDataObject240. With eight named codes and a default, at most
            ' eight comparisons run in this inner Select before Case Else is taken.
            Case 24
                Select Case Workspace.ProgramType
                    Case SageDataObject240.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject240.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject240.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject240.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject240.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject240.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject240.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject240.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 25 uses SageDataObject250. For example, its Account code returns Accounts
            ' after a single comparison, since Account is the first clause.
            Case 25
                Select Case Workspace.ProgramType
                    Case SageDataObject250.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject250.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject250.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject250.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject250.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject250.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject250.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject250.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 26 uses SageDataObject260. Reaching this branch means the outer Select has
            ' already compared Version with every value from 10 to 25 without a match.
            Case 26
                Select Case Workspace.ProgramType
                    Case SageDataObject260.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject260.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject260.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject260.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject260.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject260.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject260.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject260.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 27 uses SageDataObject270. For example, its StartUp code returns Accounts,
            ' the same as its Account code.
            Case 27
                Select Case Workspace.ProgramType
                    Case SageDataObject270.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject270.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject270.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject270.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject270.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject270.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject270.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject270.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 28 uses SageDataObject280. Its Instplus code returns AccountsPlus, the same
            ' as its Accplus code.
            Case 28
                Select Case Workspace.ProgramType
                    Case SageDataObject280.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject280.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject280.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject280.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject280.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject280.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject280.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject280.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 29 uses SageDataObject290. The outer Case values are distinct constants, so
            ' their order affects only how many comparisons run before a match, never which branch
            ' is chosen.
            Case 29
                Select Case Workspace.ProgramType
                    Case SageDataObject290.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject290.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject290.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject290.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject290.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject290.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject290.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject290.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Version 30 is the highest version handled. Version 31 skips every branch and returns
            ' AccountsProfessional whatever the workspace reports, so an Instant edition gives
            ' Accounts under 30 but AccountsProfessional under 31. A new version's branch must go
            ' above the outer Case Else, which VB requires to be last.
            Case 30
                Select Case Workspace.ProgramType
                    Case SageDataObject300.ProgramTypes.sdoProgramAccount
                        Return ProgramType.Accounts
                    Case SageDataObject300.ProgramTypes.sdoProgramAccplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject300.ProgramTypes.sdoProgramFincon
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject300.ProgramTypes.sdoProgramBook
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject300.ProgramTypes.sdoProgramClientMgr
                        Return ProgramType.AccountsProfessional
                    Case SageDataObject300.ProgramTypes.sdoProgramInstant
                        Return ProgramType.Accounts
                    Case SageDataObject300.ProgramTypes.sdoProgramInstplus
                        Return ProgramType.AccountsPlus
                    Case SageDataObject300.ProgramTypes.sdoProgramStartUp
                        Return ProgramType.Accounts
                    Case Else
                        Return ProgramType.AccountsProfessional
                End Select
            ' Any Version other than the whole numbers 10 to 30 ends here without reading
            ' Workspace, so an unsupported or unrecognised interface version is reported as
            ' AccountsProfessional rather than raising an error. Callers cannot tell this result
            ' apart from a real professional edition.
            Case Else
                ' Examples that land here are Version 9, Version 31, and a Version of Nothing,
                ' which the late-bound comparison treats as zero and so matches no case.
                Return ProgramType.AccountsProfessional
        End Select
    End Function

End Class
End Namespace
