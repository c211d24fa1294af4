<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.lblIndikComR = New System.Windows.Forms.Label
        Me.picEtal2 = New System.Windows.Forms.PictureBox
        Me.picEtal4 = New System.Windows.Forms.PictureBox
        Me.picK11 = New System.Windows.Forms.PictureBox
        Me.lblKK1 = New System.Windows.Forms.Label
        Me.lblRV1 = New System.Windows.Forms.Label
        Me.picRV4 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblChyba = New System.Windows.Forms.Label
        Me.picRV1 = New System.Windows.Forms.PictureBox
        Me.picCe1 = New System.Windows.Forms.PictureBox
        Me.lblIndikCom = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape59 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape54 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape52 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape51 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape46 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape87 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape50 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape49 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape48 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape90 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape89 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape88 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape86 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape85 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape84 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape83 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape77 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape58 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape57 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape82 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape81 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape75 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape68 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape72 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape67 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape78 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape74 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape69 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape66 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape62 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape55 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape53 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape47 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape79 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape76 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape71 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape70 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape65 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape64 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape63 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape56 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape45 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape44 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape43 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GaugeIndicator1 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP1 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator4 = New GaugeInd.GaugeIndicator
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.picRV2 = New System.Windows.Forms.PictureBox
        Me.picRV3 = New System.Windows.Forms.PictureBox
        Me.picRV5 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblK15 = New System.Windows.Forms.Label
        Me.lblK14 = New System.Windows.Forms.Label
        Me.lblK13 = New System.Windows.Forms.Label
        Me.lblK12 = New System.Windows.Forms.Label
        Me.lblK11 = New System.Windows.Forms.Label
        Me.lblK10 = New System.Windows.Forms.Label
        Me.lblK9 = New System.Windows.Forms.Label
        Me.lblK8 = New System.Windows.Forms.Label
        Me.lblK7 = New System.Windows.Forms.Label
        Me.lblK6 = New System.Windows.Forms.Label
        Me.lblK5 = New System.Windows.Forms.Label
        Me.lblK4 = New System.Windows.Forms.Label
        Me.lblK3 = New System.Windows.Forms.Label
        Me.lblK2 = New System.Windows.Forms.Label
        Me.lblK1 = New System.Windows.Forms.Label
        Me.lblK0 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.gaugeVaha1 = New GaugeInd.GaugeIndicator
        Me.gaugeVaha2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicator5 = New GaugeInd.GaugeIndicator
        Me.picK12 = New System.Windows.Forms.PictureBox
        Me.picK13 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.picK18 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.picK22 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.picEtal1 = New System.Windows.Forms.PictureBox
        Me.picK16 = New System.Windows.Forms.PictureBox
        Me.picK32 = New System.Windows.Forms.PictureBox
        Me.picK17 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.picK21 = New System.Windows.Forms.PictureBox
        Me.picK24 = New System.Windows.Forms.PictureBox
        Me.picK26 = New System.Windows.Forms.PictureBox
        Me.picK27 = New System.Windows.Forms.PictureBox
        Me.picK28 = New System.Windows.Forms.PictureBox
        Me.picK31 = New System.Windows.Forms.PictureBox
        Me.picK34 = New System.Windows.Forms.PictureBox
        Me.picK30 = New System.Windows.Forms.PictureBox
        Me.picEtal3 = New System.Windows.Forms.PictureBox
        Me.picK29 = New System.Windows.Forms.PictureBox
        Me.picK33 = New System.Windows.Forms.PictureBox
        Me.picVB2 = New System.Windows.Forms.PictureBox
        Me.picVB1 = New System.Windows.Forms.PictureBox
        Me.picK14 = New System.Windows.Forms.PictureBox
        Me.picK9 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblVaha1 = New System.Windows.Forms.Label
        Me.lblVaha2 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT0 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.picDole2 = New System.Windows.Forms.PictureBox
        Me.GaugeKl1 = New GaugeInd.GaugeIndicator
        Me.GaugeKl2 = New GaugeInd.GaugeIndicator
        Me.GaugeKl3 = New GaugeInd.GaugeIndicator
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblt4 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ServiceController1 = New System.ServiceProcess.ServiceController
        Me.lblT5 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.picCe5 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.picCe2 = New System.Windows.Forms.PictureBox
        Me.picCe3 = New System.Windows.Forms.PictureBox
        Me.picCe4 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.picK15 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.GaugeIndicator6 = New GaugeInd.GaugeIndicator
        Me.picVRZ1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GaugeIndicatorP4 = New GaugeInd.GaugeIndicator
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.GaugeKl4 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP2 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP3 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP5 = New GaugeInd.GaugeIndicator
        Me.GaugeIndicatorP7 = New GaugeInd.GaugeIndicator
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.picCe6 = New System.Windows.Forms.PictureBox
        Me.picCe7 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.picK7 = New System.Windows.Forms.PictureBox
        Me.picK25 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.picK23 = New System.Windows.Forms.PictureBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.picK20 = New System.Windows.Forms.PictureBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.picK19 = New System.Windows.Forms.PictureBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.picK10 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.picK8 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.picK6 = New System.Windows.Forms.PictureBox
        Me.picK5 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.picEtal5 = New System.Windows.Forms.PictureBox
        Me.LineShape60 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape61 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape73 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape80 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape91 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Label91 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.picEtal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRV5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.picK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDole2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVRZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCe7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEtal5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.ParityReplace = CType(255, Byte)
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(225, 42)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox2.TabIndex = 68
        Me.CheckBox2.Text = "Sc"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(832, 435)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 143)
        Me.GroupBox1.TabIndex = 141
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulacia"
        Me.GroupBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(76, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(22, 20)
        Me.TextBox1.TabIndex = 70
        Me.TextBox1.Text = "6"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(12, 117)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(56, 19)
        Me.Button13.TabIndex = 69
        Me.Button13.Text = "Na COM"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(225, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox1.TabIndex = 67
        Me.CheckBox1.Text = "Ext"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(131, 108)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 19)
        Me.Button9.TabIndex = 66
        Me.Button9.Text = "Reset scope"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(131, 87)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 19)
        Me.Button8.TabIndex = 65
        Me.Button8.Text = "Nabrat scope"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(131, 62)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 19)
        Me.Button7.TabIndex = 64
        Me.Button7.Text = "Nabrat extremy"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(115, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 63
        Me.Label26.Text = "Label26"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(131, 40)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 19)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Nabrat klapku"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(12, 97)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 19)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Stop"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(131, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 19)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Start E1, ML"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(12, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Start RV1 40%"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(12, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Start RV1 100 Hz"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 19)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start E1, VL"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 124)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Label19"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(1000, 412)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox3.TabIndex = 162
        Me.CheckBox3.Text = "Zobrazit Sim"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'lblIndikComR
        '
        Me.lblIndikComR.AutoSize = True
        Me.lblIndikComR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikComR.Enabled = False
        Me.lblIndikComR.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIndikComR.Location = New System.Drawing.Point(15, 42)
        Me.lblIndikComR.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.Name = "lblIndikComR"
        Me.lblIndikComR.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikComR.TabIndex = 163
        '
        'picEtal2
        '
        Me.picEtal2.BackColor = System.Drawing.Color.Transparent
        Me.picEtal2.BackgroundImage = My.Resources.Resources.KOHUTPNE
        Me.picEtal2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal2.Image = CType(resources.GetObject("picEtal2.Image"), System.Drawing.Image)
        Me.picEtal2.Location = New System.Drawing.Point(218, 509)
        Me.picEtal2.Name = "picEtal2"
        Me.picEtal2.Size = New System.Drawing.Size(38, 38)
        Me.picEtal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal2.TabIndex = 161
        Me.picEtal2.TabStop = False
        '
        'picEtal4
        '
        Me.picEtal4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picEtal4.Image = CType(resources.GetObject("picEtal4.Image"), System.Drawing.Image)
        Me.picEtal4.Location = New System.Drawing.Point(592, 226)
        Me.picEtal4.Name = "picEtal4"
        Me.picEtal4.Size = New System.Drawing.Size(24, 24)
        Me.picEtal4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picEtal4.TabIndex = 160
        Me.picEtal4.TabStop = False
        '
        'picK11
        '
        Me.picK11.BackColor = System.Drawing.Color.Transparent
        Me.picK11.BackgroundImage = CType(resources.GetObject("picK11.BackgroundImage"), System.Drawing.Image)
        Me.picK11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picK11.Image = CType(resources.GetObject("picK11.Image"), System.Drawing.Image)
        Me.picK11.Location = New System.Drawing.Point(36, 320)
        Me.picK11.Name = "picK11"
        Me.picK11.Size = New System.Drawing.Size(38, 38)
        Me.picK11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picK11.TabIndex = 158
        Me.picK11.TabStop = False
        '
        'lblKK1
        '
        Me.lblKK1.AutoSize = True
        Me.lblKK1.BackColor = System.Drawing.Color.Transparent
        Me.lblKK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKK1.Location = New System.Drawing.Point(38, 361)
        Me.lblKK1.Name = "lblKK1"
        Me.lblKK1.Size = New System.Drawing.Size(36, 13)
        Me.lblKK1.TabIndex = 157
        Me.lblKK1.Text = "VL11"
        '
        'lblRV1
        '
        Me.lblRV1.AutoSize = True
        Me.lblRV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRV1.Location = New System.Drawing.Point(767, 242)
        Me.lblRV1.Name = "lblRV1"
        Me.lblRV1.Size = New System.Drawing.Size(33, 15)
        Me.lblRV1.TabIndex = 152
        Me.lblRV1.Text = "VR1"
        '
        'picRV4
        '
        Me.picRV4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV4.Image = CType(resources.GetObject("picRV4.Image"), System.Drawing.Image)
        Me.picRV4.Location = New System.Drawing.Point(435, 114)
        Me.picRV4.Name = "picRV4"
        Me.picRV4.Size = New System.Drawing.Size(18, 18)
        Me.picRV4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV4.TabIndex = 145
        Me.picRV4.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "Stat"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(154, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 16)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "COM Error"
        Me.Label5.Visible = False
        '
        'lblChyba
        '
        Me.lblChyba.AutoSize = True
        Me.lblChyba.BackColor = System.Drawing.Color.Red
        Me.lblChyba.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblChyba.ForeColor = System.Drawing.Color.Yellow
        Me.lblChyba.Location = New System.Drawing.Point(154, 0)
        Me.lblChyba.Name = "lblChyba"
        Me.lblChyba.Size = New System.Drawing.Size(76, 16)
        Me.lblChyba.TabIndex = 120
        Me.lblChyba.Text = "Interface !"
        Me.lblChyba.Visible = False
        '
        'picRV1
        '
        Me.picRV1.BackColor = System.Drawing.Color.Transparent
        Me.picRV1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picRV1.Image = CType(resources.GetObject("picRV1.Image"), System.Drawing.Image)
        Me.picRV1.Location = New System.Drawing.Point(795, 204)
        Me.picRV1.Name = "picRV1"
        Me.picRV1.Size = New System.Drawing.Size(35, 35)
        Me.picRV1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRV1.TabIndex = 119
        Me.picRV1.TabStop = False
        '
        'picCe1
        '
        Me.picCe1.BackgroundImage = CType(resources.GetObject("picCe1.BackgroundImage"), System.Drawing.Image)
        Me.picCe1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picCe1.Image = CType(resources.GetObject("picCe1.Image"), System.Drawing.Image)
        Me.picCe1.Location = New System.Drawing.Point(426, 519)
        Me.picCe1.Name = "picCe1"
        Me.picCe1.Size = New System.Drawing.Size(36, 36)
        Me.picCe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCe1.TabIndex = 116
        Me.picCe1.TabStop = False
        '
        'lblIndikCom
        '
        Me.lblIndikCom.AutoSize = True
        Me.lblIndikCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblIndikCom.Enabled = False
        Me.lblIndikCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIndikCom.Location = New System.Drawing.Point(-1, 42)
        Me.lblIndikCom.MinimumSize = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.Name = "lblIndikCom"
        Me.lblIndikCom.Size = New System.Drawing.Size(10, 10)
        Me.lblIndikCom.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-1, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Ver 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Label1"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(84, 42)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(155, 199)
        Me.ListBox1.TabIndex = 91
        Me.ListBox1.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape12, Me.LineShape91, Me.LineShape80, Me.LineShape73, Me.LineShape61, Me.LineShape60, Me.LineShape59, Me.LineShape54, Me.LineShape52, Me.LineShape51, Me.LineShape46, Me.LineShape87, Me.LineShape50, Me.LineShape49, Me.OvalShape10, Me.LineShape48, Me.LineShape90, Me.LineShape89, Me.LineShape88, Me.LineShape86, Me.LineShape85, Me.LineShape84, Me.LineShape83, Me.LineShape77, Me.LineShape58, Me.LineShape57, Me.LineShape42, Me.LineShape82, Me.LineShape81, Me.LineShape75, Me.LineShape1, Me.LineShape68, Me.LineShape72, Me.LineShape67, Me.LineShape78, Me.LineShape74, Me.RectangleShape2, Me.LineShape69, Me.LineShape66, Me.LineShape62, Me.LineShape55, Me.LineShape53, Me.LineShape47, Me.RectangleShape6, Me.LineShape41, Me.RectangleShape4, Me.LineShape40, Me.LineShape8, Me.LineShape79, Me.LineShape76, Me.OvalShape13, Me.LineShape3, Me.LineShape71, Me.LineShape70, Me.RectangleShape5, Me.LineShape65, Me.LineShape64, Me.LineShape63, Me.LineShape14, Me.OvalShape11, Me.OvalShape9, Me.OvalShape8, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.LineShape56, Me.LineShape45, Me.LineShape44, Me.LineShape43, Me.LineShape39, Me.LineShape38, Me.LineShape37, Me.LineShape36, Me.LineShape35, Me.LineShape10, Me.LineShape34, Me.LineShape17, Me.LineShape33, Me.LineShape32, Me.LineShape15, Me.LineShape16, Me.LineShape31, Me.LineShape30, Me.LineShape29, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.OvalShape3, Me.LineShape23, Me.LineShape22, Me.OvalShape2, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape9, Me.OvalShape1, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.RectangleShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1098, 574)
        Me.ShapeContainer1.TabIndex = 164
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape59
        '
        Me.LineShape59.BorderColor = System.Drawing.Color.Gray
        Me.LineShape59.BorderWidth = 11
        Me.LineShape59.Name = "LineShape59"
        Me.LineShape59.X1 = 905
        Me.LineShape59.X2 = 904
        Me.LineShape59.Y1 = 173
        Me.LineShape59.Y2 = 267
        '
        'LineShape54
        '
        Me.LineShape54.BorderColor = System.Drawing.Color.Gray
        Me.LineShape54.BorderWidth = 15
        Me.LineShape54.Name = "LineShape54"
        Me.LineShape54.X1 = 197
        Me.LineShape54.X2 = 159
        Me.LineShape54.Y1 = 528
        Me.LineShape54.Y2 = 527
        '
        'LineShape52
        '
        Me.LineShape52.BorderColor = System.Drawing.Color.Gray
        Me.LineShape52.BorderWidth = 15
        Me.LineShape52.Name = "LineShape52"
        Me.LineShape52.X1 = 196
        Me.LineShape52.X2 = 151
        Me.LineShape52.Y1 = 473
        Me.LineShape52.Y2 = 474
        '
        'LineShape51
        '
        Me.LineShape51.BorderColor = System.Drawing.Color.Gray
        Me.LineShape51.BorderWidth = 15
        Me.LineShape51.Name = "LineShape51"
        Me.LineShape51.X1 = 313
        Me.LineShape51.X2 = 192
        Me.LineShape51.Y1 = 474
        Me.LineShape51.Y2 = 475
        '
        'LineShape46
        '
        Me.LineShape46.BorderColor = System.Drawing.Color.Gray
        Me.LineShape46.BorderWidth = 15
        Me.LineShape46.Name = "LineShape46"
        Me.LineShape46.X1 = 165
        Me.LineShape46.X2 = 151
        Me.LineShape46.Y1 = 529
        Me.LineShape46.Y2 = 489
        '
        'LineShape87
        '
        Me.LineShape87.BorderColor = System.Drawing.Color.Gray
        Me.LineShape87.BorderWidth = 6
        Me.LineShape87.Name = "LineShape87"
        Me.LineShape87.X1 = 215
        Me.LineShape87.X2 = 406
        Me.LineShape87.Y1 = 390
        Me.LineShape87.Y2 = 390
        '
        'LineShape50
        '
        Me.LineShape50.BorderColor = System.Drawing.Color.DimGray
        Me.LineShape50.BorderWidth = 6
        Me.LineShape50.Name = "LineShape50"
        Me.LineShape50.X1 = 339
        Me.LineShape50.X2 = 338
        Me.LineShape50.Y1 = 365
        Me.LineShape50.Y2 = 497
        '
        'LineShape49
        '
        Me.LineShape49.BorderColor = System.Drawing.Color.Gray
        Me.LineShape49.BorderWidth = 6
        Me.LineShape49.Name = "LineShape49"
        Me.LineShape49.X1 = 370
        Me.LineShape49.X2 = 456
        Me.LineShape49.Y1 = 412
        Me.LineShape49.Y2 = 412
        '
        'OvalShape10
        '
        Me.OvalShape10.BackColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillColor = System.Drawing.Color.Gray
        Me.OvalShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape10.Location = New System.Drawing.Point(186, 378)
        Me.OvalShape10.Name = "OvalShape10"
        Me.OvalShape10.Size = New System.Drawing.Size(20, 15)
        '
        'LineShape48
        '
        Me.LineShape48.BorderColor = System.Drawing.Color.Gray
        Me.LineShape48.BorderWidth = 6
        Me.LineShape48.Name = "LineShape48"
        Me.LineShape48.X1 = 200
        Me.LineShape48.X2 = 100
        Me.LineShape48.Y1 = 385
        Me.LineShape48.Y2 = 386
        '
        'LineShape90
        '
        Me.LineShape90.BorderColor = System.Drawing.Color.Gray
        Me.LineShape90.BorderWidth = 15
        Me.LineShape90.Name = "LineShape90"
        Me.LineShape90.X1 = 182
        Me.LineShape90.X2 = 315
        Me.LineShape90.Y1 = 527
        Me.LineShape90.Y2 = 526
        '
        'LineShape89
        '
        Me.LineShape89.BorderColor = System.Drawing.Color.Gray
        Me.LineShape89.BorderWidth = 15
        Me.LineShape89.Name = "LineShape89"
        Me.LineShape89.X1 = 308
        Me.LineShape89.X2 = 336
        Me.LineShape89.Y1 = 529
        Me.LineShape89.Y2 = 498
        '
        'LineShape88
        '
        Me.LineShape88.BorderColor = System.Drawing.Color.Gray
        Me.LineShape88.BorderWidth = 15
        Me.LineShape88.Name = "LineShape88"
        Me.LineShape88.X1 = 313
        Me.LineShape88.X2 = 334
        Me.LineShape88.Y1 = 473
        Me.LineShape88.Y2 = 497
        '
        'LineShape86
        '
        Me.LineShape86.BorderColor = System.Drawing.Color.Gray
        Me.LineShape86.BorderWidth = 6
        Me.LineShape86.Name = "LineShape86"
        Me.LineShape86.X1 = 368
        Me.LineShape86.X2 = 360
        Me.LineShape86.Y1 = 408
        Me.LineShape86.Y2 = 439
        '
        'LineShape85
        '
        Me.LineShape85.BorderColor = System.Drawing.Color.Gray
        Me.LineShape85.BorderWidth = 7
        Me.LineShape85.Name = "LineShape85"
        Me.LineShape85.X1 = 361
        Me.LineShape85.X2 = 352
        Me.LineShape85.Y1 = 436
        Me.LineShape85.Y2 = 471
        '
        'LineShape84
        '
        Me.LineShape84.BorderColor = System.Drawing.Color.Gray
        Me.LineShape84.BorderWidth = 8
        Me.LineShape84.Name = "LineShape84"
        Me.LineShape84.X1 = 355
        Me.LineShape84.X2 = 450
        Me.LineShape84.Y1 = 465
        Me.LineShape84.Y2 = 466
        '
        'LineShape83
        '
        Me.LineShape83.BorderColor = System.Drawing.Color.Gray
        Me.LineShape83.BorderWidth = 15
        Me.LineShape83.Name = "LineShape83"
        Me.LineShape83.X1 = 345
        Me.LineShape83.X2 = 366
        Me.LineShape83.Y1 = 493
        Me.LineShape83.Y2 = 537
        '
        'LineShape77
        '
        Me.LineShape77.BorderColor = System.Drawing.Color.Gray
        Me.LineShape77.BorderWidth = 15
        Me.LineShape77.Name = "LineShape77"
        Me.LineShape77.X1 = 325
        Me.LineShape77.X2 = 362
        Me.LineShape77.Y1 = 497
        Me.LineShape77.Y2 = 497
        '
        'LineShape58
        '
        Me.LineShape58.BorderColor = System.Drawing.Color.Gray
        Me.LineShape58.BorderWidth = 15
        Me.LineShape58.Name = "LineShape58"
        Me.LineShape58.X1 = 351
        Me.LineShape58.X2 = 408
        Me.LineShape58.Y1 = 497
        Me.LineShape58.Y2 = 497
        '
        'LineShape57
        '
        Me.LineShape57.BorderColor = System.Drawing.Color.Gray
        Me.LineShape57.BorderWidth = 8
        Me.LineShape57.Name = "LineShape57"
        Me.LineShape57.X1 = 354
        Me.LineShape57.X2 = 345
        Me.LineShape57.Y1 = 462
        Me.LineShape57.Y2 = 497
        '
        'LineShape42
        '
        Me.LineShape42.BorderColor = System.Drawing.Color.Gray
        Me.LineShape42.BorderWidth = 6
        Me.LineShape42.Name = "LineShape42"
        Me.LineShape42.X1 = 404
        Me.LineShape42.X2 = 358
        Me.LineShape42.Y1 = 435
        Me.LineShape42.Y2 = 435
        '
        'LineShape82
        '
        Me.LineShape82.BorderColor = System.Drawing.Color.Blue
        Me.LineShape82.BorderWidth = 6
        Me.LineShape82.Name = "LineShape82"
        Me.LineShape82.X1 = 512
        Me.LineShape82.X2 = 403
        Me.LineShape82.Y1 = 390
        Me.LineShape82.Y2 = 390
        '
        'LineShape81
        '
        Me.LineShape81.BorderColor = System.Drawing.Color.Blue
        Me.LineShape81.BorderWidth = 6
        Me.LineShape81.Name = "LineShape81"
        Me.LineShape81.X1 = 559
        Me.LineShape81.X2 = 450
        Me.LineShape81.Y1 = 412
        Me.LineShape81.Y2 = 412
        '
        'LineShape75
        '
        Me.LineShape75.BorderColor = System.Drawing.Color.Blue
        Me.LineShape75.BorderWidth = 15
        Me.LineShape75.Name = "LineShape75"
        Me.LineShape75.X1 = 549
        Me.LineShape75.X2 = 440
        Me.LineShape75.Y1 = 537
        Me.LineShape75.Y2 = 537
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.BorderWidth = 15
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 151
        Me.LineShape1.Y1 = 496
        Me.LineShape1.Y2 = 493
        '
        'LineShape68
        '
        Me.LineShape68.BorderColor = System.Drawing.Color.Gray
        Me.LineShape68.BorderWidth = 6
        Me.LineShape68.Name = "LineShape68"
        Me.LineShape68.X1 = 170
        Me.LineShape68.X2 = 99
        Me.LineShape68.Y1 = 454
        Me.LineShape68.Y2 = 455
        '
        'LineShape72
        '
        Me.LineShape72.BorderColor = System.Drawing.Color.Gray
        Me.LineShape72.BorderWidth = 6
        Me.LineShape72.Name = "LineShape72"
        Me.LineShape72.X1 = 103
        Me.LineShape72.X2 = 102
        Me.LineShape72.Y1 = 455
        Me.LineShape72.Y2 = 384
        '
        'LineShape67
        '
        Me.LineShape67.BorderColor = System.Drawing.Color.Gray
        Me.LineShape67.BorderWidth = 6
        Me.LineShape67.Name = "LineShape67"
        Me.LineShape67.X1 = 66
        Me.LineShape67.X2 = 66
        Me.LineShape67.Y1 = 457
        Me.LineShape67.Y2 = 386
        '
        'LineShape78
        '
        Me.LineShape78.BorderColor = System.Drawing.Color.Gray
        Me.LineShape78.BorderWidth = 15
        Me.LineShape78.Name = "LineShape78"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents lblIndikComR As System.Windows.Forms.Label
    Friend WithEvents picEtal2 As System.Windows.Forms.PictureBox
    Friend WithEvents picEtal4 As System.Windows.Forms.PictureBox
    Friend WithEvents picK11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblKK1 As System.Windows.Forms.Label
    Friend WithEvents lblRV1 As System.Windows.Forms.Label
    Friend WithEvents picRV4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblChyba As System.Windows.Forms.Label
    Friend WithEvents picRV1 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblIndikCom As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape59 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape54 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape52 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape51 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape46 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape87 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape49 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape48 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape90 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape89 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape88 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape86 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape85 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape84 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape83 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape77 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape58 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape57 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape42 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape82 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape81 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape75 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape68 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape72 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape67 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape78 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape74 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape69 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape66 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape62 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape55 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape53 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape47 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape41 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape79 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape76 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape71 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape70 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape65 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape64 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape63 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape56 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape45 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape44 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape43 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape39 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape38 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape37 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape36 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape35 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape34 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape33 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape32 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape31 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape29 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape28 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape27 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape26 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape24 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape23 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape22 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GaugeIndicator1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator3 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator4 As GaugeInd.GaugeIndicator
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents picRV2 As System.Windows.Forms.PictureBox
    Friend WithEvents picRV3 As System.Windows.Forms.PictureBox
    Friend WithEvents picRV5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblK15 As System.Windows.Forms.Label
    Friend WithEvents lblK14 As System.Windows.Forms.Label
    Friend WithEvents lblK13 As System.Windows.Forms.Label
    Friend WithEvents lblK12 As System.Windows.Forms.Label
    Friend WithEvents lblK11 As System.Windows.Forms.Label
    Friend WithEvents lblK10 As System.Windows.Forms.Label
    Friend WithEvents lblK9 As System.Windows.Forms.Label
    Friend WithEvents lblK8 As System.Windows.Forms.Label
    Friend WithEvents lblK7 As System.Windows.Forms.Label
    Friend WithEvents lblK6 As System.Windows.Forms.Label
    Friend WithEvents lblK5 As System.Windows.Forms.Label
    Friend WithEvents lblK4 As System.Windows.Forms.Label
    Friend WithEvents lblK3 As System.Windows.Forms.Label
    Friend WithEvents lblK2 As System.Windows.Forms.Label
    Friend WithEvents lblK1 As System.Windows.Forms.Label
    Friend WithEvents lblK0 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents gaugeVaha1 As GaugeInd.GaugeIndicator
    Friend WithEvents gaugeVaha2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicator5 As GaugeInd.GaugeIndicator
    Friend WithEvents picK12 As System.Windows.Forms.PictureBox
    Friend WithEvents picK13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents picK18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents picK22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents picEtal1 As System.Windows.Forms.PictureBox
    Friend WithEvents picK16 As System.Windows.Forms.PictureBox
    Friend WithEvents picK32 As System.Windows.Forms.PictureBox
    Friend WithEvents picK17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents picK21 As System.Windows.Forms.PictureBox
    Friend WithEvents picK24 As System.Windows.Forms.PictureBox
    Friend WithEvents picK26 As System.Windows.Forms.PictureBox
    Friend WithEvents picK27 As System.Windows.Forms.PictureBox
    Friend WithEvents picK28 As System.Windows.Forms.PictureBox
    Friend WithEvents picK31 As System.Windows.Forms.PictureBox
    Friend WithEvents picK34 As System.Windows.Forms.PictureBox
    Friend WithEvents picK30 As System.Windows.Forms.PictureBox
    Friend WithEvents picEtal3 As System.Windows.Forms.PictureBox
    Friend WithEvents picK29 As System.Windows.Forms.PictureBox
    Friend WithEvents picK33 As System.Windows.Forms.PictureBox
    Friend WithEvents picVB2 As System.Windows.Forms.PictureBox
    Friend WithEvents picVB1 As System.Windows.Forms.PictureBox
    Friend WithEvents picK14 As System.Windows.Forms.PictureBox
    Friend WithEvents picK9 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents lblVaha1 As System.Windows.Forms.Label
    Friend WithEvents lblVaha2 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT0 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents picDole2 As System.Windows.Forms.PictureBox
    Friend WithEvents GaugeKl1 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeKl3 As GaugeInd.GaugeIndicator
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblt4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents picCe5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents picCe2 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe3 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents picK15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents GaugeIndicator6 As GaugeInd.GaugeIndicator
    Friend WithEvents picVRZ1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GaugeIndicatorP4 As GaugeInd.GaugeIndicator
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GaugeKl4 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP2 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP3 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP5 As GaugeInd.GaugeIndicator
    Friend WithEvents GaugeIndicatorP7 As GaugeInd.GaugeIndicator
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents picCe6 As System.Windows.Forms.PictureBox
    Friend WithEvents picCe7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents picK7 As System.Windows.Forms.PictureBox
    Friend WithEvents picK25 As System.Windows.Forms.PictureBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents picK23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents picK20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents picK19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents picK10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents picK8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents picK6 As System.Windows.Forms.PictureBox
    Friend WithEvents picK5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents picEtal5 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape60 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape61 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape73 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape80 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape91 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
End Class
