Partial Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem65 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem68 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem69 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem70 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem71 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem72 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem67 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem73 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem75 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem11 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem76 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem77 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem74 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RightStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem78 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem12 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem79 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem80 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem81 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem82 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem83 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemSearchControl2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchControl
    Friend WithEvents BarButtonItem84 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem85 As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition1 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.AdornerUIManager1 = New DevExpress.Utils.VisualEffects.AdornerUIManager(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Badge1 = New DevExpress.Utils.VisualEffects.Badge()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem84 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem88 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem89 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem90 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem91 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem93 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem94 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem95 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem96 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem97 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem98 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem99 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem100 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem101 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem102 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem103 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem104 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem105 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem106 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem107 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem108 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem109 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem110 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem111 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem112 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem113 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem114 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem115 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem116 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem117 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem118 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem119 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem120 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem121 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem122 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem123 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem124 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem125 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem126 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem127 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem128 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem129 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem130 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem131 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem132 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem133 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem134 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem135 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem136 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem137 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem138 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem139 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem140 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem141 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem142 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem143 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem144 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem145 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem146 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem147 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem148 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem149 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem150 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem151 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem152 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem153 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem154 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem155 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem156 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem157 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem158 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem159 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem160 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem161 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem162 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem163 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem164 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem165 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem166 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem167 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem168 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem169 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem170 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem171 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem172 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem173 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem174 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem175 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem176 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem177 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem178 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem179 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem180 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem181 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem182 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem183 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem184 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem185 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem186 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem187 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem188 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem189 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem190 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem191 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem192 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem193 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem194 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem195 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem196 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem197 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem198 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem199 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem200 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem201 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem202 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem203 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem204 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem205 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem206 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem207 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem208 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem209 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem210 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem211 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem212 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem213 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem214 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem215 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem216 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem217 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem218 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem219 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem220 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem221 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem222 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem223 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem224 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem225 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem226 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem227 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem228 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem229 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem230 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem231 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem232 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem233 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem234 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem235 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem236 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem237 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem238 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem239 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem240 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem241 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem242 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem243 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem244 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem245 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem246 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem247 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem248 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem249 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem250 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem251 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem252 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem253 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem254 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem255 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem256 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem257 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem258 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem259 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem260 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem261 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem262 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem263 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem264 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem4 = New DevExpress.XtraBars.BarEditItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarHeaderItem2 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.BarListItem2 = New DevExpress.XtraBars.BarListItem()
        Me.BarListItem3 = New DevExpress.XtraBars.BarListItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem16 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem17 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem18 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem19 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem20 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem21 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem22 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem23 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem24 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem25 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem26 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem27 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem28 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem29 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem30 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem31 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem32 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem33 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem34 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem35 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem36 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem37 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem38 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem39 = New DevExpress.XtraBars.BarSubItem()
        Me.btnLocalhostStart = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLocalhoststop = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRGStart = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRGStop = New DevExpress.XtraBars.BarButtonItem()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanel3 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.FlyoutPanelControl2 = New DevExpress.Utils.FlyoutPanelControl()
        Me.FlyoutPanelControl3 = New DevExpress.Utils.FlyoutPanelControl()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.homepage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCounter = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemSearchControl1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchControl()
        Me.RepositoryItemSearchControl2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchControl()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.RibbonGalleryBarItem2 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupInfo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RightStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.SharedImageCollection1 = New DevExpress.Utils.SharedImageCollection(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonGroup1, Me.BarButtonGroup2, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem63, Me.BarButtonItem64, Me.BarButtonItem65, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem75, Me.BarButtonItem76, Me.BarButtonItem77, Me.BarButtonItem78, Me.BarButtonItem79, Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem82, Me.BarButtonItem83, Me.BarButtonItem84, Me.BarButtonItem85, Me.BarButtonItem86, Me.BarButtonItem87, Me.BarButtonItem88, Me.BarButtonItem89, Me.BarButtonItem90, Me.BarButtonItem91, Me.BarButtonItem92, Me.BarButtonItem93, Me.BarButtonItem94, Me.BarButtonItem95, Me.BarButtonItem96, Me.BarButtonItem97, Me.BarButtonItem98, Me.BarButtonItem99, Me.BarButtonItem100, Me.BarButtonItem101, Me.BarButtonItem102, Me.BarButtonItem103, Me.BarButtonItem104, Me.BarButtonItem105, Me.BarButtonItem106, Me.BarButtonItem107, Me.BarButtonItem108, Me.BarButtonItem109, Me.BarButtonItem110, Me.BarButtonItem111, Me.BarButtonItem112, Me.BarButtonItem113, Me.BarButtonItem114, Me.BarButtonItem115, Me.BarButtonItem116, Me.BarButtonItem117, Me.BarButtonItem118, Me.BarButtonItem119, Me.BarButtonItem120, Me.BarButtonItem121, Me.BarButtonItem122, Me.BarButtonItem123, Me.BarButtonItem124, Me.BarButtonItem125, Me.BarButtonItem126, Me.BarButtonItem127, Me.BarButtonItem128, Me.BarButtonItem129, Me.BarButtonItem130, Me.BarButtonItem131, Me.BarButtonItem132, Me.BarButtonItem133, Me.BarButtonItem134, Me.BarButtonItem135, Me.BarButtonItem136, Me.BarButtonItem137, Me.BarButtonItem138, Me.BarButtonItem139, Me.BarButtonItem140, Me.BarButtonItem141, Me.BarButtonItem142, Me.BarButtonItem143, Me.BarButtonItem144, Me.BarButtonItem145, Me.BarButtonItem146, Me.BarButtonItem147, Me.BarButtonItem148, Me.BarButtonItem149, Me.BarButtonItem150, Me.BarButtonItem151, Me.BarButtonItem152, Me.BarButtonItem153, Me.BarButtonItem154, Me.BarButtonItem155, Me.BarButtonItem156, Me.BarButtonItem157, Me.BarButtonItem158, Me.BarButtonItem159, Me.BarButtonItem160, Me.BarButtonItem161, Me.BarButtonItem162, Me.BarButtonItem163, Me.BarButtonItem164, Me.BarButtonItem165, Me.BarButtonItem166, Me.BarButtonItem167, Me.BarButtonItem168, Me.BarButtonItem169, Me.BarButtonItem170, Me.BarButtonItem171, Me.BarButtonItem172, Me.BarButtonItem173, Me.BarButtonItem174, Me.BarButtonItem175, Me.BarButtonItem176, Me.BarButtonItem177, Me.BarButtonItem178, Me.BarButtonItem179, Me.BarButtonItem180, Me.BarButtonItem181, Me.BarButtonItem182, Me.BarButtonItem183, Me.BarButtonItem184, Me.BarButtonItem185, Me.BarButtonItem186, Me.BarButtonItem187, Me.BarButtonItem188, Me.BarButtonItem189, Me.BarButtonItem190, Me.BarButtonItem191, Me.BarButtonItem192, Me.BarButtonItem193, Me.BarButtonItem194, Me.BarButtonItem195, Me.BarButtonItem196, Me.BarButtonItem197, Me.BarButtonItem198, Me.BarButtonItem199, Me.BarButtonItem200, Me.BarButtonItem201, Me.BarButtonItem202, Me.BarButtonItem203, Me.BarButtonItem204, Me.BarButtonItem205, Me.BarButtonItem206, Me.BarButtonItem207, Me.BarButtonItem208, Me.BarButtonItem209, Me.BarButtonItem210, Me.BarButtonItem211, Me.BarButtonItem212, Me.BarButtonItem213, Me.BarButtonItem214, Me.BarButtonItem215, Me.BarButtonItem216, Me.BarButtonItem217, Me.BarButtonItem218, Me.BarButtonItem219, Me.BarButtonItem220, Me.BarButtonItem221, Me.BarButtonItem222, Me.BarButtonItem223, Me.BarButtonItem224, Me.BarButtonItem225, Me.BarButtonItem226, Me.BarButtonItem227, Me.BarButtonItem228, Me.BarButtonItem229, Me.BarButtonItem230, Me.BarButtonItem231, Me.BarButtonItem232, Me.BarButtonItem233, Me.BarButtonItem234, Me.BarButtonItem235, Me.BarButtonItem236, Me.BarButtonItem237, Me.BarButtonItem238, Me.BarButtonItem239, Me.BarButtonItem240, Me.BarButtonItem241, Me.BarButtonItem242, Me.BarButtonItem243, Me.BarButtonItem244, Me.BarButtonItem245, Me.BarButtonItem246, Me.BarButtonItem247, Me.BarButtonItem248, Me.BarButtonItem249, Me.BarButtonItem250, Me.BarButtonItem251, Me.BarButtonItem252, Me.BarButtonItem253, Me.BarButtonItem254, Me.BarButtonItem255, Me.BarButtonItem256, Me.BarButtonItem257, Me.BarButtonItem258, Me.BarButtonItem259, Me.BarButtonItem260, Me.BarButtonItem261, Me.BarButtonItem262, Me.BarButtonItem263, Me.BarButtonItem264, Me.BarEditItem2, Me.BarEditItem3, Me.BarEditItem4, Me.BarHeaderItem1, Me.BarHeaderItem2, Me.BarHeaderItem3, Me.BarListItem1, Me.BarListItem2, Me.BarListItem3, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarSubItem1, Me.BarSubItem2, Me.BarSubItem3, Me.BarSubItem4, Me.BarSubItem5, Me.BarSubItem6, Me.BarSubItem7, Me.BarSubItem8, Me.BarSubItem9, Me.BarSubItem10, Me.BarSubItem11, Me.BarSubItem12, Me.BarSubItem13, Me.BarSubItem14, Me.BarSubItem15, Me.BarSubItem16, Me.BarSubItem17, Me.BarSubItem18, Me.BarSubItem19, Me.BarSubItem20, Me.BarSubItem21, Me.BarSubItem22, Me.BarSubItem23, Me.BarSubItem24, Me.BarSubItem25, Me.BarSubItem26, Me.BarSubItem27, Me.BarSubItem28, Me.BarSubItem29, Me.BarSubItem30, Me.BarSubItem31, Me.BarSubItem32, Me.BarSubItem33, Me.BarSubItem34, Me.BarSubItem35, Me.BarSubItem36, Me.BarSubItem37, Me.BarSubItem38, Me.BarSubItem39, Me.btnLocalhostStart, Me.btnLocalhoststop, Me.btnRGStart, Me.btnRGStop, Me.RibbonGalleryBarItem2, Me.RightStatus})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 323
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.BarButtonItem177)
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.BarButtonItem134)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.homepage, Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3, Me.RepositoryItemComboBox1, Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemPictureEdit2, Me.RepositoryItemSearchControl1, Me.RepositoryItemSearchControl2, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1100, 146)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.ToolTipController = Me.ToolTipController1
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Change Company"
        Me.BarButtonItem1.Id = 3
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Manage Company"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "HSN Codes"
        Me.BarButtonItem3.Id = 5
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Contacts"
        Me.BarButtonItem8.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem8.Id = 10
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "New Individual (B2C)"
        Me.BarButtonItem10.Id = 12
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Quick Menu"
        Me.BarButtonItem14.Id = 16
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Purchase"
        Me.BarButtonItem16.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem16.Id = 18
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "New Company"
        Me.BarButtonItem25.Id = 27
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "Receipts"
        Me.BarButtonItem39.Id = 41
        Me.BarButtonItem39.Name = "BarButtonItem39"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Bank"
        Me.BarButtonItem53.Id = 55
        Me.BarButtonItem53.Name = "BarButtonItem53"
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "Monthly Report"
        Me.BarButtonItem54.Id = 56
        Me.BarButtonItem54.Name = "BarButtonItem54"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "Business Balance"
        Me.BarButtonItem60.Id = 62
        Me.BarButtonItem60.Name = "BarButtonItem60"
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "Bank Balance"
        Me.BarButtonItem61.Id = 63
        Me.BarButtonItem61.Name = "BarButtonItem61"
        '
        'BarButtonItem84
        '
        Me.BarButtonItem84.Caption = "New Bank"
        Me.BarButtonItem84.Id = 86
        Me.BarButtonItem84.Name = "BarButtonItem84"
        '
        'BarButtonItem99
        '
        Me.BarButtonItem99.Caption = "New Item"
        Me.BarButtonItem99.Id = 101
        Me.BarButtonItem99.Name = "BarButtonItem99"
        '
        'BarButtonItem100
        '
        Me.BarButtonItem100.Caption = "Items"
        Me.BarButtonItem100.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem100.Id = 102
        Me.BarButtonItem100.Name = "BarButtonItem100"
        '
        'BarButtonItem101
        '
        Me.BarButtonItem101.Caption = "Inventory"
        Me.BarButtonItem101.Id = 103
        Me.BarButtonItem101.Name = "BarButtonItem101"
        '
        'BarButtonItem109
        '
        Me.BarButtonItem109.Caption = "Expenses"
        Me.BarButtonItem109.Id = 111
        Me.BarButtonItem109.Name = "BarButtonItem109"
        '
        'BarButtonItem130
        '
        Me.BarButtonItem130.Caption = "New Contact"
        Me.BarButtonItem130.Id = 132
        Me.BarButtonItem130.Name = "BarButtonItem130"
        '
        'BarButtonItem133
        '
        Me.BarButtonItem133.Caption = "Sales"
        Me.BarButtonItem133.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButtonItem133.Id = 135
        Me.BarButtonItem133.Name = "BarButtonItem133"
        '
        'BarButtonItem134
        '
        Me.BarButtonItem134.Caption = "Notifications"
        Me.BarButtonItem134.Id = 136
        Me.BarButtonItem134.Name = "BarButtonItem134"
        Me.BarButtonItem134.Tag = 0
        '
        'BarButtonItem147
        '
        Me.BarButtonItem147.Caption = "Business Balance SMS"
        Me.BarButtonItem147.Id = 149
        Me.BarButtonItem147.Name = "BarButtonItem147"
        '
        'BarButtonItem148
        '
        Me.BarButtonItem148.Caption = "Sale Invoice SMS"
        Me.BarButtonItem148.Id = 150
        Me.BarButtonItem148.Name = "BarButtonItem148"
        '
        'BarButtonItem149
        '
        Me.BarButtonItem149.Caption = "Receipt SMS"
        Me.BarButtonItem149.Id = 151
        Me.BarButtonItem149.Name = "BarButtonItem149"
        '
        'BarButtonItem152
        '
        Me.BarButtonItem152.Caption = "Templates"
        Me.BarButtonItem152.Id = 154
        Me.BarButtonItem152.Name = "BarButtonItem152"
        '
        'BarButtonItem153
        '
        Me.BarButtonItem153.Caption = "Receipt E-mail"
        Me.BarButtonItem153.Id = 155
        Me.BarButtonItem153.Name = "BarButtonItem153"
        '
        'BarButtonItem154
        '
        Me.BarButtonItem154.Caption = "Receipt Design"
        Me.BarButtonItem154.Id = 156
        Me.BarButtonItem154.Name = "BarButtonItem154"
        '
        'BarButtonItem158
        '
        Me.BarButtonItem158.Caption = "Business Balance E-mail"
        Me.BarButtonItem158.Id = 160
        Me.BarButtonItem158.Name = "BarButtonItem158"
        '
        'BarButtonItem159
        '
        Me.BarButtonItem159.Caption = "Ledger Design"
        Me.BarButtonItem159.Id = 161
        Me.BarButtonItem159.Name = "BarButtonItem159"
        '
        'BarButtonItem160
        '
        Me.BarButtonItem160.Caption = "Expenses SMS"
        Me.BarButtonItem160.Id = 162
        Me.BarButtonItem160.Name = "BarButtonItem160"
        '
        'BarButtonItem161
        '
        Me.BarButtonItem161.Caption = "Expenses E-mail"
        Me.BarButtonItem161.Id = 163
        Me.BarButtonItem161.Name = "BarButtonItem161"
        '
        'BarButtonItem162
        '
        Me.BarButtonItem162.Caption = "Expenses Design"
        Me.BarButtonItem162.Id = 164
        Me.BarButtonItem162.Name = "BarButtonItem162"
        '
        'BarButtonItem163
        '
        Me.BarButtonItem163.Caption = "Sale Invoice E-mail"
        Me.BarButtonItem163.Id = 165
        Me.BarButtonItem163.Name = "BarButtonItem163"
        '
        'BarButtonItem164
        '
        Me.BarButtonItem164.Caption = "Sale Invoice Design"
        Me.BarButtonItem164.Id = 166
        Me.BarButtonItem164.Name = "BarButtonItem164"
        '
        'BarButtonItem167
        '
        Me.BarButtonItem167.Caption = "New Business"
        Me.BarButtonItem167.Id = 169
        Me.BarButtonItem167.Name = "BarButtonItem167"
        '
        'BarButtonItem168
        '
        Me.BarButtonItem168.Caption = "New Receipt"
        Me.BarButtonItem168.Id = 170
        Me.BarButtonItem168.Name = "BarButtonItem168"
        '
        'BarButtonItem169
        '
        Me.BarButtonItem169.Caption = "New Item"
        Me.BarButtonItem169.Id = 171
        Me.BarButtonItem169.Name = "BarButtonItem169"
        '
        'BarButtonItem172
        '
        Me.BarButtonItem172.Caption = "New Purchase Expense"
        Me.BarButtonItem172.Id = 174
        Me.BarButtonItem172.Name = "BarButtonItem172"
        '
        'BarButtonItem173
        '
        Me.BarButtonItem173.Caption = "New Local Expense"
        Me.BarButtonItem173.Id = 175
        Me.BarButtonItem173.Name = "BarButtonItem173"
        '
        'BarButtonItem175
        '
        Me.BarButtonItem175.Caption = "POS Sale Invoice Design"
        Me.BarButtonItem175.Id = 177
        Me.BarButtonItem175.Name = "BarButtonItem175"
        '
        'BarButtonItem176
        '
        Me.BarButtonItem176.Caption = "POS"
        Me.BarButtonItem176.Id = 178
        Me.BarButtonItem176.Name = "BarButtonItem176"
        '
        'BarButtonItem177
        '
        Me.BarButtonItem177.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem177.Caption = "POS"
        Me.BarButtonItem177.Id = 179
        Me.BarButtonItem177.Name = "BarButtonItem177"
        Me.BarButtonItem177.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem178
        '
        Me.BarButtonItem178.Caption = "Info"
        Me.BarButtonItem178.Id = 180
        Me.BarButtonItem178.Name = "BarButtonItem178"
        '
        'BarButtonItem179
        '
        Me.BarButtonItem179.Caption = "Backup"
        Me.BarButtonItem179.Id = 181
        Me.BarButtonItem179.Name = "BarButtonItem179"
        '
        'BarButtonItem180
        '
        Me.BarButtonItem180.Caption = "Options"
        Me.BarButtonItem180.Id = 182
        Me.BarButtonItem180.Name = "BarButtonItem180"
        '
        'BarButtonItem181
        '
        Me.BarButtonItem181.Caption = "Account"
        Me.BarButtonItem181.Id = 183
        Me.BarButtonItem181.Name = "BarButtonItem181"
        '
        'BarButtonItem182
        '
        Me.BarButtonItem182.Caption = "Help"
        Me.BarButtonItem182.Id = 184
        Me.BarButtonItem182.Name = "BarButtonItem182"
        '
        'BarButtonItem183
        '
        Me.BarButtonItem183.Caption = "E-mail Manager"
        Me.BarButtonItem183.Id = 185
        Me.BarButtonItem183.Name = "BarButtonItem183"
        '
        'BarButtonItem184
        '
        Me.BarButtonItem184.Caption = "SMS Manager"
        Me.BarButtonItem184.Id = 186
        Me.BarButtonItem184.Name = "BarButtonItem184"
        '
        'BarButtonItem185
        '
        Me.BarButtonItem185.Caption = "Banks"
        Me.BarButtonItem185.Id = 187
        Me.BarButtonItem185.Name = "BarButtonItem185"
        '
        'BarButtonItem189
        '
        Me.BarButtonItem189.Caption = "Bank Ledger Design"
        Me.BarButtonItem189.Id = 191
        Me.BarButtonItem189.Name = "BarButtonItem189"
        '
        'BarButtonItem190
        '
        Me.BarButtonItem190.Caption = "Cloud Backup"
        Me.BarButtonItem190.Id = 192
        Me.BarButtonItem190.Name = "BarButtonItem190"
        '
        'BarButtonItem191
        '
        Me.BarButtonItem191.Caption = "Production"
        Me.BarButtonItem191.Id = 193
        Me.BarButtonItem191.Name = "BarButtonItem191"
        '
        'BarButtonItem192
        '
        Me.BarButtonItem192.Caption = "Finish Production"
        Me.BarButtonItem192.Id = 194
        Me.BarButtonItem192.Name = "BarButtonItem192"
        '
        'BarButtonItem193
        '
        Me.BarButtonItem193.Caption = "Billing Counter"
        Me.BarButtonItem193.Id = 195
        Me.BarButtonItem193.Name = "BarButtonItem193"
        '
        'BarButtonItem194
        '
        Me.BarButtonItem194.Caption = "Cash Book Report"
        Me.BarButtonItem194.Id = 196
        Me.BarButtonItem194.Name = "BarButtonItem194"
        '
        'BarButtonItem195
        '
        Me.BarButtonItem195.Caption = "Delivery Challan"
        Me.BarButtonItem195.Id = 197
        Me.BarButtonItem195.Name = "BarButtonItem195"
        '
        'BarButtonItem196
        '
        Me.BarButtonItem196.Caption = "Quotation"
        Me.BarButtonItem196.Id = 198
        Me.BarButtonItem196.Name = "BarButtonItem196"
        '
        'BarButtonItem197
        '
        Me.BarButtonItem197.Caption = "Import Items"
        Me.BarButtonItem197.Id = 199
        Me.BarButtonItem197.Name = "BarButtonItem197"
        '
        'BarButtonItem199
        '
        Me.BarButtonItem199.Caption = "Closing Balance SMS"
        Me.BarButtonItem199.Id = 201
        Me.BarButtonItem199.Name = "BarButtonItem199"
        '
        'BarButtonItem200
        '
        Me.BarButtonItem200.Caption = "Current Balance SMS"
        Me.BarButtonItem200.Id = 202
        Me.BarButtonItem200.Name = "BarButtonItem200"
        '
        'BarButtonItem201
        '
        Me.BarButtonItem201.Caption = "Current Balance E-mail"
        Me.BarButtonItem201.Id = 203
        Me.BarButtonItem201.Name = "BarButtonItem201"
        '
        'BarButtonItem202
        '
        Me.BarButtonItem202.Caption = "Closing Balance E-mail"
        Me.BarButtonItem202.Id = 204
        Me.BarButtonItem202.Name = "BarButtonItem202"
        '
        'BarButtonItem203
        '
        Me.BarButtonItem203.Caption = "Sales Item-wise"
        Me.BarButtonItem203.Id = 205
        Me.BarButtonItem203.Name = "BarButtonItem203"
        '
        'BarButtonItem204
        '
        Me.BarButtonItem204.Caption = "Sales Category-wise"
        Me.BarButtonItem204.Id = 206
        Me.BarButtonItem204.Name = "BarButtonItem204"
        '
        'BarButtonItem205
        '
        Me.BarButtonItem205.Caption = "Sales Item-wise E-mail"
        Me.BarButtonItem205.Id = 207
        Me.BarButtonItem205.Name = "BarButtonItem205"
        '
        'BarButtonItem206
        '
        Me.BarButtonItem206.Caption = "Sales Category-wise E-mail"
        Me.BarButtonItem206.Id = 208
        Me.BarButtonItem206.Name = "BarButtonItem206"
        '
        'BarButtonItem207
        '
        Me.BarButtonItem207.Caption = "Sales Date-wise E-mail"
        Me.BarButtonItem207.Id = 209
        Me.BarButtonItem207.Name = "BarButtonItem207"
        '
        'BarButtonItem208
        '
        Me.BarButtonItem208.Caption = "Sales Date-wise"
        Me.BarButtonItem208.Id = 210
        Me.BarButtonItem208.Name = "BarButtonItem208"
        '
        'BarButtonItem209
        '
        Me.BarButtonItem209.Caption = "Import Contacts"
        Me.BarButtonItem209.Id = 211
        Me.BarButtonItem209.Name = "BarButtonItem209"
        '
        'BarButtonItem212
        '
        Me.BarButtonItem212.Caption = "Purchase Item-wise"
        Me.BarButtonItem212.Id = 214
        Me.BarButtonItem212.Name = "BarButtonItem212"
        '
        'BarButtonItem213
        '
        Me.BarButtonItem213.Caption = "Purchase Category-wise"
        Me.BarButtonItem213.Id = 215
        Me.BarButtonItem213.Name = "BarButtonItem213"
        '
        'BarButtonItem214
        '
        Me.BarButtonItem214.Caption = "Purchase Date-wise"
        Me.BarButtonItem214.Id = 216
        Me.BarButtonItem214.Name = "BarButtonItem214"
        '
        'BarButtonItem215
        '
        Me.BarButtonItem215.Caption = "Specific Item Sales Matrix"
        Me.BarButtonItem215.Id = 217
        Me.BarButtonItem215.Name = "BarButtonItem215"
        '
        'BarButtonItem216
        '
        Me.BarButtonItem216.Caption = "Specific Item Purchase Matrix"
        Me.BarButtonItem216.Id = 218
        Me.BarButtonItem216.Name = "BarButtonItem216"
        '
        'BarButtonItem217
        '
        Me.BarButtonItem217.Caption = "Purchase Item-wise E-mail"
        Me.BarButtonItem217.Id = 219
        Me.BarButtonItem217.Name = "BarButtonItem217"
        '
        'BarButtonItem218
        '
        Me.BarButtonItem218.Caption = "Purchase Category-wise E-mail"
        Me.BarButtonItem218.Id = 220
        Me.BarButtonItem218.Name = "BarButtonItem218"
        '
        'BarButtonItem219
        '
        Me.BarButtonItem219.Caption = "Purchase Date-wise E-mail"
        Me.BarButtonItem219.Id = 221
        Me.BarButtonItem219.Name = "BarButtonItem219"
        '
        'BarButtonItem221
        '
        Me.BarButtonItem221.Caption = "Monthly Customer Turnover"
        Me.BarButtonItem221.Id = 223
        Me.BarButtonItem221.Name = "BarButtonItem221"
        '
        'BarButtonItem222
        '
        Me.BarButtonItem222.Caption = "Customer Product Matrix"
        Me.BarButtonItem222.Id = 224
        Me.BarButtonItem222.Name = "BarButtonItem222"
        '
        'BarButtonItem223
        '
        Me.BarButtonItem223.Caption = "Purchase Orders"
        Me.BarButtonItem223.Id = 225
        Me.BarButtonItem223.Name = "BarButtonItem223"
        '
        'BarButtonItem224
        '
        Me.BarButtonItem224.Caption = "Sales Returns"
        Me.BarButtonItem224.Id = 226
        Me.BarButtonItem224.Name = "BarButtonItem224"
        '
        'BarButtonItem225
        '
        Me.BarButtonItem225.Caption = "Sales Return Item-wise"
        Me.BarButtonItem225.Id = 227
        Me.BarButtonItem225.Name = "BarButtonItem225"
        '
        'BarButtonItem227
        '
        Me.BarButtonItem227.Caption = "Sales Return Item-wise E-mail"
        Me.BarButtonItem227.Id = 229
        Me.BarButtonItem227.Name = "BarButtonItem227"
        '
        'BarButtonItem228
        '
        Me.BarButtonItem228.Caption = "Sales Return Category-wise E-mail"
        Me.BarButtonItem228.Id = 230
        Me.BarButtonItem228.Name = "BarButtonItem228"
        '
        'BarButtonItem229
        '
        Me.BarButtonItem229.Caption = "Sales Return Date-wise E-mail"
        Me.BarButtonItem229.Id = 231
        Me.BarButtonItem229.Name = "BarButtonItem229"
        '
        'BarButtonItem230
        '
        Me.BarButtonItem230.Caption = "Sales Return Category-wise"
        Me.BarButtonItem230.Id = 232
        Me.BarButtonItem230.Name = "BarButtonItem230"
        '
        'BarButtonItem231
        '
        Me.BarButtonItem231.Caption = "Sales Return Date-wise"
        Me.BarButtonItem231.Id = 233
        Me.BarButtonItem231.Name = "BarButtonItem231"
        '
        'BarButtonItem232
        '
        Me.BarButtonItem232.Caption = "Inventory Report"
        Me.BarButtonItem232.Id = 234
        Me.BarButtonItem232.Name = "BarButtonItem232"
        '
        'BarButtonItem233
        '
        Me.BarButtonItem233.Caption = "Inventory Closing Balance"
        Me.BarButtonItem233.Id = 235
        Me.BarButtonItem233.Name = "BarButtonItem233"
        '
        'BarButtonItem234
        '
        Me.BarButtonItem234.Caption = "Stock Consumption"
        Me.BarButtonItem234.Id = 236
        Me.BarButtonItem234.Name = "BarButtonItem234"
        '
        'BarButtonItem235
        '
        Me.BarButtonItem235.Caption = "Multi Price"
        Me.BarButtonItem235.Id = 237
        Me.BarButtonItem235.Name = "BarButtonItem235"
        '
        'BarButtonItem236
        '
        Me.BarButtonItem236.Caption = "Business Category Price List"
        Me.BarButtonItem236.Id = 238
        Me.BarButtonItem236.Name = "BarButtonItem236"
        '
        'BarButtonItem237
        '
        Me.BarButtonItem237.Caption = "Business Price List"
        Me.BarButtonItem237.Id = 239
        Me.BarButtonItem237.Name = "BarButtonItem237"
        '
        'BarButtonItem238
        '
        Me.BarButtonItem238.Caption = "Ledger Report"
        Me.BarButtonItem238.Id = 240
        Me.BarButtonItem238.Name = "BarButtonItem238"
        '
        'BarButtonItem239
        '
        Me.BarButtonItem239.Caption = "Salesman Master"
        Me.BarButtonItem239.Id = 241
        Me.BarButtonItem239.Name = "BarButtonItem239"
        '
        'BarButtonItem240
        '
        Me.BarButtonItem240.Caption = "Salesman-wise"
        Me.BarButtonItem240.Id = 242
        Me.BarButtonItem240.Name = "BarButtonItem240"
        '
        'BarButtonItem241
        '
        Me.BarButtonItem241.Caption = "Salesman Item-wise"
        Me.BarButtonItem241.Id = 243
        Me.BarButtonItem241.Name = "BarButtonItem241"
        '
        'BarButtonItem242
        '
        Me.BarButtonItem242.Caption = "Day End Report"
        Me.BarButtonItem242.Id = 244
        Me.BarButtonItem242.Name = "BarButtonItem242"
        '
        'BarButtonItem243
        '
        Me.BarButtonItem243.Caption = "Change Password"
        Me.BarButtonItem243.Id = 245
        Me.BarButtonItem243.Name = "BarButtonItem243"
        '
        'BarButtonItem244
        '
        Me.BarButtonItem244.Caption = "Daily Cash Counter"
        Me.BarButtonItem244.Id = 246
        Me.BarButtonItem244.Name = "BarButtonItem244"
        '
        'BarButtonItem245
        '
        Me.BarButtonItem245.Caption = "Backup Path"
        Me.BarButtonItem245.Id = 247
        Me.BarButtonItem245.Name = "BarButtonItem245"
        '
        'BarButtonItem246
        '
        Me.BarButtonItem246.Caption = "Weighing Scale Port"
        Me.BarButtonItem246.Id = 248
        Me.BarButtonItem246.Name = "BarButtonItem246"
        '
        'BarButtonItem250
        '
        Me.BarButtonItem250.Caption = "Recharge Grid Log"
        Me.BarButtonItem250.Id = 252
        Me.BarButtonItem250.Name = "BarButtonItem250"
        '
        'BarButtonItem251
        '
        Me.BarButtonItem251.Caption = "Recharge Grid Settings"
        Me.BarButtonItem251.Id = 253
        Me.BarButtonItem251.Name = "BarButtonItem251"
        '
        'BarButtonItem252
        '
        Me.BarButtonItem252.Caption = "Delete Records"
        Me.BarButtonItem252.Id = 254
        Me.BarButtonItem252.Name = "BarButtonItem252"
        '
        'BarButtonItem253
        '
        Me.BarButtonItem253.Caption = "Fruit and Veg Login"
        Me.BarButtonItem253.Id = 255
        Me.BarButtonItem253.Name = "BarButtonItem253"
        '
        'BarButtonItem254
        '
        Me.BarButtonItem254.Caption = "Fruit and Veg Settings"
        Me.BarButtonItem254.Id = 256
        Me.BarButtonItem254.Name = "BarButtonItem254"
        '
        'BarButtonItem258
        '
        Me.BarButtonItem258.Caption = "Online Orders"
        Me.BarButtonItem258.Id = 260
        Me.BarButtonItem258.Name = "BarButtonItem258"
        '
        'BarButtonItem259
        '
        Me.BarButtonItem259.Caption = "Zomato Login"
        Me.BarButtonItem259.Id = 261
        Me.BarButtonItem259.Name = "BarButtonItem259"
        '
        'BarButtonItem260
        '
        Me.BarButtonItem260.Caption = "Add Gift Value"
        Me.BarButtonItem260.Id = 262
        Me.BarButtonItem260.Name = "BarButtonItem260"
        '
        'BarButtonItem261
        '
        Me.BarButtonItem261.Caption = "Gift Ledger"
        Me.BarButtonItem261.Id = 263
        Me.BarButtonItem261.Name = "BarButtonItem261"
        '
        'BarButtonItem262
        '
        Me.BarButtonItem262.Caption = "Image Recognition"
        Me.BarButtonItem262.Id = 264
        Me.BarButtonItem262.Name = "BarButtonItem262"
        '
        'BarButtonItem263
        '
        Me.BarButtonItem263.Caption = "Customer-wise Items"
        Me.BarButtonItem263.Id = 265
        Me.BarButtonItem263.Name = "BarButtonItem263"
        '
        'BarButtonItem264
        '
        Me.BarButtonItem264.Caption = "Pre-card"
        Me.BarButtonItem264.Id = 266
        Me.BarButtonItem264.Name = "BarButtonItem264"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = ""
        Me.BarEditItem3.Edit = Me.RepositoryItemPictureEdit2
        Me.BarEditItem3.EditWidth = 40
        Me.BarEditItem3.Id = 268
        Me.BarEditItem3.Name = "BarEditItem3"
        Me.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarEditItem4
        '
        Me.BarEditItem4.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem4.Caption = "Font Size"
        Me.BarEditItem4.Edit = Me.RepositoryItemZoomTrackBar1
        Me.BarEditItem4.EditValue = 8
        Me.BarEditItem4.EditWidth = 120
        Me.BarEditItem4.Id = 269
        Me.BarEditItem4.Name = "BarEditItem4"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarStaticItem1.Caption = "Total: <B>0</b>"
        Me.BarStaticItem1.Id = 276
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Sales Reports"
        Me.BarSubItem1.Id = 278
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem203), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem204), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem208), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem215), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem221), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem222), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem263), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem240), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem241)})
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Price Lists"
        Me.BarSubItem2.Id = 279
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem235), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem236), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem237)})
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Import"
        Me.BarSubItem3.Id = 280
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem197), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem209)})
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Production"
        Me.BarSubItem4.Id = 281
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem191), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem192)})
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Gift and Pre-card"
        Me.BarSubItem5.Id = 282
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem260), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem264)})
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Fruit and Veg"
        Me.BarSubItem6.Id = 283
        Me.BarSubItem6.Name = "BarSubItem6"
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem253), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem254)})
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Purchase Reports"
        Me.BarSubItem7.Id = 284
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem212), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem213), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem214), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem216)})
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Sales Return Reports"
        Me.BarSubItem8.Id = 285
        Me.BarSubItem8.Name = "BarSubItem8"
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem225), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem230), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem231)})
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "Inventory Reports"
        Me.BarSubItem9.Id = 286
        Me.BarSubItem9.Name = "BarSubItem9"
        Me.BarSubItem9.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem232), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem233), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem234)})
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "SMS Templates"
        Me.BarSubItem10.Id = 287
        Me.BarSubItem10.Name = "BarSubItem10"
        Me.BarSubItem10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem148), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem149), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem147), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem160), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem200), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem199)})
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "E-mail Templates"
        Me.BarSubItem11.Id = 288
        Me.BarSubItem11.Name = "BarSubItem11"
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem163), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem153), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem158), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem161), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem201), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem202), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem205), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem206), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem207), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem217), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem218), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem219), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem227), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem228), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem229)})
        '
        'BarSubItem13
        '
        Me.BarSubItem13.Caption = "Report Designs"
        Me.BarSubItem13.Id = 290
        Me.BarSubItem13.Name = "BarSubItem13"
        Me.BarSubItem13.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem164), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem175), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem154), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem159), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem162), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem189)})
        '
        'BarSubItem35
        '
        Me.BarSubItem35.Caption = "Recharge Grid"
        Me.BarSubItem35.Id = 312
        Me.BarSubItem35.Name = "BarSubItem35"
        Me.BarSubItem35.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem251), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem250), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRGStart), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRGStop)})
        '
        'BarSubItem36
        '
        Me.BarSubItem36.Caption = "Local Server"
        Me.BarSubItem36.Id = 313
        Me.BarSubItem36.Name = "BarSubItem36"
        Me.BarSubItem36.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnLocalhostStart), New DevExpress.XtraBars.LinkPersistInfo(Me.btnLocalhoststop)})
        '
        'btnLocalhostStart
        '
        Me.btnLocalhostStart.Caption = "Start Local Server"
        Me.btnLocalhostStart.Id = 317
        Me.btnLocalhostStart.Name = "btnLocalhostStart"
        '
        'btnLocalhoststop
        '
        Me.btnLocalhoststop.Caption = "Stop Local Server"
        Me.btnLocalhoststop.Enabled = False
        Me.btnLocalhoststop.Id = 318
        Me.btnLocalhoststop.Name = "btnLocalhoststop"
        '
        'btnRGStart
        '
        Me.btnRGStart.Caption = "Start Recharge Grid"
        Me.btnRGStart.Id = 319
        Me.btnRGStart.Name = "btnRGStart"
        '
        'btnRGStop
        '
        Me.btnRGStop.Caption = "Stop Recharge Grid"
        Me.btnRGStop.Enabled = False
        Me.btnRGStop.Id = 320
        Me.btnRGStop.Name = "btnRGStop"
        '
        'RightStatus
        '
        Me.RightStatus.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.RightStatus.Id = 322
        Me.RightStatus.Name = "RightStatus"
        '
        'homepage
        '
        Me.homepage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroupInfo, Me.RibbonPageGroup2, Me.RibbonPageGroup4, Me.RibbonPageGroup6, Me.RibbonPageGroup5, Me.RibbonPageGroup9, Me.RibbonPageGroup15})
        Me.homepage.Name = "homepage"
        Me.homepage.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Company"
        '
        'RibbonPageGroupInfo
        '
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem178)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem179)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem190)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem180)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem181)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem183)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem184)
        Me.RibbonPageGroupInfo.ItemLinks.Add(Me.BarButtonItem182)
        Me.RibbonPageGroupInfo.Name = "RibbonPageGroupInfo"
        Me.RibbonPageGroupInfo.Text = "Administration"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem100)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem101)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem185)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem239)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Masters"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem133)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem109)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem195)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem196)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem223)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem224)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarSubItem4)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarSubItem5)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Transactions"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem130)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem99)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem84)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Create"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem176)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Point of Sale"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem193)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem243)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem245)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem246)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem262)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem252)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Settings"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem258)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem6)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem259)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem35)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarSubItem36)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Online"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reports"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem238)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem194)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem244)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem242)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem261)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Accounts"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem8)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem9)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Analysis"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem152)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem10)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem11)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarSubItem13)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Templates"
        '
        'RadialMenu1
        '
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem167), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem168), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem169), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem172), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem173)})
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.Ribbon = Me.RibbonControl1
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'PopupMenu2
        '
        Me.PopupMenu2.Name = "PopupMenu2"
        Me.PopupMenu2.Ribbon = Me.RibbonControl1
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        Me.GalleryDropDown1.Ribbon = Me.RibbonControl1
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItem3)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.RightStatus)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItem4)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 669)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1100, 31)
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.Maximum = 14
        Me.RepositoryItemZoomTrackBar1.Minimum = 8
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 174)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1100, 495)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.lblCounter)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 146)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1100, 28)
        Me.PanelControl2.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Billing Counter:"
        '
        'lblCounter
        '
        Me.lblCounter.Location = New System.Drawing.Point(100, 7)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(150, 13)
        Me.lblCounter.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(255, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(22, 22)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "?"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(285, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(75, 22)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Visible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Size = New System.Drawing.Size(200, 100)
        '
        'FlyoutPanelControl1
        '
        Me.FlyoutPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl1.FlyoutPanel = Me.FlyoutPanel1
        Me.FlyoutPanelControl1.Name = "FlyoutPanelControl1"
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.FlyoutPanelControl2)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(255, 180)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.OwnerControl = Me.SimpleButton1
        Me.FlyoutPanel2.Size = New System.Drawing.Size(320, 70)
        Me.FlyoutPanel2.TabIndex = 4
        '
        'FlyoutPanelControl2
        '
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl3)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl4)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl5)
        Me.FlyoutPanelControl2.Controls.Add(Me.LabelControl6)
        Me.FlyoutPanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl2.FlyoutPanel = Me.FlyoutPanel2
        Me.FlyoutPanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl2.Name = "FlyoutPanelControl2"
        Me.FlyoutPanelControl2.Size = New System.Drawing.Size(320, 70)
        Me.FlyoutPanelControl2.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Billing Counter"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "The counter name this PC bills under (BillingCounter.txt)."
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Change it from Home > Settings > Billing Counter."
        '
        'LabelControl5
        '
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Visible = False
        '
        'FlyoutPanel3
        '
        Me.FlyoutPanel3.Controls.Add(Me.FlyoutPanelControl3)
        Me.FlyoutPanel3.Location = New System.Drawing.Point(700, 180)
        Me.FlyoutPanel3.Name = "FlyoutPanel3"
        Me.FlyoutPanel3.OwnerControl = Me
        Me.FlyoutPanel3.Size = New System.Drawing.Size(340, 70)
        Me.FlyoutPanel3.TabIndex = 5
        '
        'FlyoutPanelControl3
        '
        Me.FlyoutPanelControl3.Controls.Add(Me.ListBoxControl1)
        Me.FlyoutPanelControl3.Controls.Add(Me.LabelControl8)
        Me.FlyoutPanelControl3.Controls.Add(Me.LabelControl7)
        Me.FlyoutPanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl3.FlyoutPanel = Me.FlyoutPanel3
        Me.FlyoutPanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl3.Name = "FlyoutPanelControl3"
        Me.FlyoutPanelControl3.Size = New System.Drawing.Size(340, 70)
        Me.FlyoutPanelControl3.TabIndex = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Notifications"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl8.Location = New System.Drawing.Point(270, 8)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "Clear All"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.ListBoxControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ListBoxControl1.ItemHeight = 50
        Me.ListBoxControl1.Location = New System.Drawing.Point(0, 30)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(340, 40)
        Me.ListBoxControl1.TabIndex = 0
        '
        'TransitionManager1
        '
        Transition1.Control = Me.PanelControl1
        Transition1.TransitionType = FadeTransition1
        Me.TransitionManager1.ShowWaitingIndicator = False
        Me.TransitionManager1.Transitions.Add(Transition1)
        '
        'AdornerUIManager1
        '
        Me.AdornerUIManager1.Owner = Me
        '
        'Startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.FlyoutPanel3)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Startup"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Brasatix Pos And Accounting Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
