Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class SetAmbiguousAtoms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.op_bi1 = New System.Windows.Forms.RadioButton
		Me.op_bi2 = New System.Windows.Forms.RadioButton
		Me.gpb_bi = New System.Windows.Forms.GroupBox
		Me.gpb_bk = New System.Windows.Forms.GroupBox
		Me.op_bk1 = New System.Windows.Forms.RadioButton
		Me.op_bk2 = New System.Windows.Forms.RadioButton
		Me.gpb_cd = New System.Windows.Forms.GroupBox
		Me.op_cd1 = New System.Windows.Forms.RadioButton
		Me.op_cd2 = New System.Windows.Forms.RadioButton
		Me.gpb_cf = New System.Windows.Forms.GroupBox
		Me.op_cf1 = New System.Windows.Forms.RadioButton
		Me.op_cf2 = New System.Windows.Forms.RadioButton
		Me.gpb_co = New System.Windows.Forms.GroupBox
		Me.op_co1 = New System.Windows.Forms.RadioButton
		Me.op_co2 = New System.Windows.Forms.RadioButton
		Me.gpb_cs = New System.Windows.Forms.GroupBox
		Me.op_cs1 = New System.Windows.Forms.RadioButton
		Me.op_cs2 = New System.Windows.Forms.RadioButton
		Me.gpb_cu = New System.Windows.Forms.GroupBox
		Me.op_cu1 = New System.Windows.Forms.RadioButton
		Me.op_cu2 = New System.Windows.Forms.RadioButton
		Me.gpb_dy = New System.Windows.Forms.GroupBox
		Me.op_dy1 = New System.Windows.Forms.RadioButton
		Me.op_dy2 = New System.Windows.Forms.RadioButton
		Me.gpb_hf = New System.Windows.Forms.GroupBox
		Me.op_hf1 = New System.Windows.Forms.RadioButton
		Me.op_hf2 = New System.Windows.Forms.RadioButton
		Me.gpb_nb = New System.Windows.Forms.GroupBox
		Me.op_nb1 = New System.Windows.Forms.RadioButton
		Me.op_nb2 = New System.Windows.Forms.RadioButton
		Me.gpb_in = New System.Windows.Forms.GroupBox
		Me.op_in1 = New System.Windows.Forms.RadioButton
		Me.op_in2 = New System.Windows.Forms.RadioButton
		Me.gpb_ho = New System.Windows.Forms.GroupBox
		Me.op_ho1 = New System.Windows.Forms.RadioButton
		Me.op_ho2 = New System.Windows.Forms.RadioButton
		Me.gpb_pb = New System.Windows.Forms.GroupBox
		Me.op_pb1 = New System.Windows.Forms.RadioButton
		Me.op_pb2 = New System.Windows.Forms.RadioButton
		Me.gpb_os = New System.Windows.Forms.GroupBox
		Me.op_os1 = New System.Windows.Forms.RadioButton
		Me.op_os2 = New System.Windows.Forms.RadioButton
		Me.gpb_np = New System.Windows.Forms.GroupBox
		Me.op_np1 = New System.Windows.Forms.RadioButton
		Me.op_np2 = New System.Windows.Forms.RadioButton
		Me.gpb_no = New System.Windows.Forms.GroupBox
		Me.op_no1 = New System.Windows.Forms.RadioButton
		Me.op_no2 = New System.Windows.Forms.RadioButton
		Me.gpb_ni = New System.Windows.Forms.GroupBox
		Me.op_ni1 = New System.Windows.Forms.RadioButton
		Me.op_ni2 = New System.Windows.Forms.RadioButton
		Me.gpb_nd = New System.Windows.Forms.GroupBox
		Me.op_nd1 = New System.Windows.Forms.RadioButton
		Me.op_nd2 = New System.Windows.Forms.RadioButton
		Me.gpb_sc = New System.Windows.Forms.GroupBox
		Me.op_sc1 = New System.Windows.Forms.RadioButton
		Me.op_sc2 = New System.Windows.Forms.RadioButton
		Me.gpb_sb = New System.Windows.Forms.GroupBox
		Me.op_sb1 = New System.Windows.Forms.RadioButton
		Me.op_sb2 = New System.Windows.Forms.RadioButton
		Me.gpb_pu = New System.Windows.Forms.GroupBox
		Me.op_pu1 = New System.Windows.Forms.RadioButton
		Me.op_pu2 = New System.Windows.Forms.RadioButton
		Me.gpb_pt = New System.Windows.Forms.GroupBox
		Me.op_pt1 = New System.Windows.Forms.RadioButton
		Me.op_pt2 = New System.Windows.Forms.RadioButton
		Me.gpb_po = New System.Windows.Forms.GroupBox
		Me.op_po1 = New System.Windows.Forms.RadioButton
		Me.op_po2 = New System.Windows.Forms.RadioButton
		Me.gpb_pd = New System.Windows.Forms.GroupBox
		Me.op_pd1 = New System.Windows.Forms.RadioButton
		Me.op_pd2 = New System.Windows.Forms.RadioButton
		Me.gpb_ti = New System.Windows.Forms.GroupBox
		Me.op_ti1 = New System.Windows.Forms.RadioButton
		Me.op_ti2 = New System.Windows.Forms.RadioButton
		Me.gpb_th = New System.Windows.Forms.GroupBox
		Me.op_th1 = New System.Windows.Forms.RadioButton
		Me.op_th2 = New System.Windows.Forms.RadioButton
		Me.gpb_tc = New System.Windows.Forms.GroupBox
		Me.op_tc1 = New System.Windows.Forms.RadioButton
		Me.op_tc2 = New System.Windows.Forms.RadioButton
		Me.gpb_tb = New System.Windows.Forms.GroupBox
		Me.op_tb1 = New System.Windows.Forms.RadioButton
		Me.op_tb2 = New System.Windows.Forms.RadioButton
		Me.gpb_sn = New System.Windows.Forms.GroupBox
		Me.op_sn1 = New System.Windows.Forms.RadioButton
		Me.op_sn2 = New System.Windows.Forms.RadioButton
		Me.gpb_si = New System.Windows.Forms.GroupBox
		Me.op_si1 = New System.Windows.Forms.RadioButton
		Me.op_si2 = New System.Windows.Forms.RadioButton
		Me.gpb_yb = New System.Windows.Forms.GroupBox
		Me.op_yb1 = New System.Windows.Forms.RadioButton
		Me.op_yb2 = New System.Windows.Forms.RadioButton
		Me.cmdOK = New System.Windows.Forms.Button
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.cmdResetValues = New System.Windows.Forms.Button
		Me.lblzDeuteriumLabel = New System.Windows.Forms.Label
		Me.lblDescription = New System.Windows.Forms.Label

		Me.gpb_bi.SuspendLayout()
		Me.gpb_bk.SuspendLayout()
		Me.gpb_cd.SuspendLayout()
		Me.gpb_cf.SuspendLayout()
		Me.gpb_co.SuspendLayout()
		Me.gpb_cs.SuspendLayout()
		Me.gpb_cu.SuspendLayout()
		Me.gpb_dy.SuspendLayout()
		Me.gpb_hf.SuspendLayout()
		Me.gpb_nb.SuspendLayout()
		Me.gpb_in.SuspendLayout()
		Me.gpb_ho.SuspendLayout()
		Me.gpb_pb.SuspendLayout()
		Me.gpb_os.SuspendLayout()
		Me.gpb_np.SuspendLayout()
		Me.gpb_no.SuspendLayout()
		Me.gpb_ni.SuspendLayout()
		Me.gpb_nd.SuspendLayout()
		Me.gpb_sc.SuspendLayout()
		Me.gpb_sb.SuspendLayout()
		Me.gpb_pu.SuspendLayout()
		Me.gpb_pt.SuspendLayout()
		Me.gpb_po.SuspendLayout()
		Me.gpb_pd.SuspendLayout()
		Me.gpb_ti.SuspendLayout()
		Me.gpb_th.SuspendLayout()
		Me.gpb_tc.SuspendLayout()
		Me.gpb_tb.SuspendLayout()
		Me.gpb_sn.SuspendLayout()
		Me.gpb_si.SuspendLayout()
		Me.gpb_yb.SuspendLayout()
		Me.SuspendLayout()
		'
		'op_bi1
		'
		Me.op_bi1.Location = New System.Drawing.Point(8, 16)
		Me.op_bi1.Name = "op_bi1"
		Me.op_bi1.Size = New System.Drawing.Size(35, 16)
		Me.op_bi1.TabIndex = 0
		Me.op_bi1.Tag = "1"
		Me.op_bi1.Text = "BI"
		'
		'op_bi2
		'
		Me.op_bi2.Location = New System.Drawing.Point(8, 32)
		Me.op_bi2.Name = "op_bi2"
		Me.op_bi2.Size = New System.Drawing.Size(35, 16)
		Me.op_bi2.TabIndex = 1
		Me.op_bi2.Tag = "1"
		Me.op_bi2.Text = "Bi"
		'
		'gpb_bi
		'
		Me.gpb_bi.Controls.Add(Me.op_bi1)
		Me.gpb_bi.Controls.Add(Me.op_bi2)
		Me.gpb_bi.Location = New System.Drawing.Point(8, 64)
		Me.gpb_bi.Name = "gpb_bi"
		Me.gpb_bi.Size = New System.Drawing.Size(50, 56)
		Me.gpb_bi.TabIndex = 2
		Me.gpb_bi.TabStop = False
		Me.gpb_bi.Text = "bi="
		'
		'gpb_bk
		'
		Me.gpb_bk.Controls.Add(Me.op_bk1)
		Me.gpb_bk.Controls.Add(Me.op_bk2)
		Me.gpb_bk.Location = New System.Drawing.Point(64, 64)
		Me.gpb_bk.Name = "gpb_bk"
		Me.gpb_bk.Size = New System.Drawing.Size(50, 56)
		Me.gpb_bk.TabIndex = 3
		Me.gpb_bk.TabStop = False
		Me.gpb_bk.Text = "bk="
		'
		'op_bk1
		'
		Me.op_bk1.Location = New System.Drawing.Point(8, 16)
		Me.op_bk1.Name = "op_bk1"
		Me.op_bk1.Size = New System.Drawing.Size(37, 16)
		Me.op_bk1.TabIndex = 0
		Me.op_bk1.Tag = "1"
		Me.op_bk1.Text = "BK"
		'
		'op_bk2
		'
		Me.op_bk2.Location = New System.Drawing.Point(8, 32)
		Me.op_bk2.Name = "op_bk2"
		Me.op_bk2.Size = New System.Drawing.Size(35, 16)
		Me.op_bk2.TabIndex = 1
		Me.op_bk2.Tag = "1"
		Me.op_bk2.Text = "Bk"
		'
		'gpb_cd
		'
		Me.gpb_cd.Controls.Add(Me.op_cd1)
		Me.gpb_cd.Controls.Add(Me.op_cd2)
		Me.gpb_cd.Location = New System.Drawing.Point(120, 64)
		Me.gpb_cd.Name = "gpb_cd"
		Me.gpb_cd.Size = New System.Drawing.Size(50, 56)
		Me.gpb_cd.TabIndex = 4
		Me.gpb_cd.TabStop = False
		Me.gpb_cd.Text = "cd="
		'
		'op_cd1
		'
		Me.op_cd1.Location = New System.Drawing.Point(8, 16)
		Me.op_cd1.Name = "op_cd1"
		Me.op_cd1.Size = New System.Drawing.Size(39, 16)
		Me.op_cd1.TabIndex = 0
		Me.op_cd1.Tag = "1"
		Me.op_cd1.Text = "CD"
		'
		'op_cd2
		'
		Me.op_cd2.Location = New System.Drawing.Point(8, 32)
		Me.op_cd2.Name = "op_cd2"
		Me.op_cd2.Size = New System.Drawing.Size(39, 16)
		Me.op_cd2.TabIndex = 1
		Me.op_cd2.Tag = "1"
		Me.op_cd2.Text = "Cd"
		'
		'gpb_cf
		'
		Me.gpb_cf.Controls.Add(Me.op_cf1)
		Me.gpb_cf.Controls.Add(Me.op_cf2)
		Me.gpb_cf.Location = New System.Drawing.Point(176, 64)
		Me.gpb_cf.Name = "gpb_cf"
		Me.gpb_cf.Size = New System.Drawing.Size(50, 56)
		Me.gpb_cf.TabIndex = 5
		Me.gpb_cf.TabStop = False
		Me.gpb_cf.Text = "cf="
		'
		'op_cf1
		'
		Me.op_cf1.Location = New System.Drawing.Point(8, 16)
		Me.op_cf1.Name = "op_cf1"
		Me.op_cf1.Size = New System.Drawing.Size(39, 16)
		Me.op_cf1.TabIndex = 0
		Me.op_cf1.Tag = "1"
		Me.op_cf1.Text = "CF"
		'
		'op_cf2
		'
		Me.op_cf2.Location = New System.Drawing.Point(8, 32)
		Me.op_cf2.Name = "op_cf2"
		Me.op_cf2.Size = New System.Drawing.Size(39, 16)
		Me.op_cf2.TabIndex = 1
		Me.op_cf2.Tag = "1"
		Me.op_cf2.Text = "Cf"
		'
		'gpb_co
		'
		Me.gpb_co.Controls.Add(Me.op_co1)
		Me.gpb_co.Controls.Add(Me.op_co2)
		Me.gpb_co.Location = New System.Drawing.Point(232, 64)
		Me.gpb_co.Name = "gpb_co"
		Me.gpb_co.Size = New System.Drawing.Size(50, 56)
		Me.gpb_co.TabIndex = 6
		Me.gpb_co.TabStop = False
		Me.gpb_co.Text = "co="
		'
		'op_co1
		'
		Me.op_co1.Location = New System.Drawing.Point(8, 16)
		Me.op_co1.Name = "op_co1"
		Me.op_co1.Size = New System.Drawing.Size(39, 16)
		Me.op_co1.TabIndex = 0
		Me.op_co1.Tag = "1"
		Me.op_co1.Text = "CO"
		'
		'op_co2
		'
		Me.op_co2.Location = New System.Drawing.Point(8, 32)
		Me.op_co2.Name = "op_co2"
		Me.op_co2.Size = New System.Drawing.Size(39, 16)
		Me.op_co2.TabIndex = 1
		Me.op_co2.Tag = "1"
		Me.op_co2.Text = "Co"
		'
		'gpb_cs
		'
		Me.gpb_cs.Controls.Add(Me.op_cs1)
		Me.gpb_cs.Controls.Add(Me.op_cs2)
		Me.gpb_cs.Location = New System.Drawing.Point(288, 64)
		Me.gpb_cs.Name = "gpb_cs"
		Me.gpb_cs.Size = New System.Drawing.Size(50, 56)
		Me.gpb_cs.TabIndex = 7
		Me.gpb_cs.TabStop = False
		Me.gpb_cs.Text = "cs="
		'
		'op_cs1
		'
		Me.op_cs1.Location = New System.Drawing.Point(8, 16)
		Me.op_cs1.Name = "op_cs1"
		Me.op_cs1.Size = New System.Drawing.Size(39, 16)
		Me.op_cs1.TabIndex = 0
		Me.op_cs1.Tag = "1"
		Me.op_cs1.Text = "CS"
		'
		'op_cs2
		'
		Me.op_cs2.Location = New System.Drawing.Point(8, 32)
		Me.op_cs2.Name = "op_cs2"
		Me.op_cs2.Size = New System.Drawing.Size(39, 16)
		Me.op_cs2.TabIndex = 1
		Me.op_cs2.Tag = "1"
		Me.op_cs2.Text = "Cs"
		'
		'gpb_cu
		'
		Me.gpb_cu.Controls.Add(Me.op_cu1)
		Me.gpb_cu.Controls.Add(Me.op_cu2)
		Me.gpb_cu.Location = New System.Drawing.Point(8, 128)
		Me.gpb_cu.Name = "gpb_cu"
		Me.gpb_cu.Size = New System.Drawing.Size(50, 56)
		Me.gpb_cu.TabIndex = 8
		Me.gpb_cu.TabStop = False
		Me.gpb_cu.Text = "cu="
		'
		'op_cu1
		'
		Me.op_cu1.Location = New System.Drawing.Point(8, 16)
		Me.op_cu1.Name = "op_cu1"
		Me.op_cu1.Size = New System.Drawing.Size(39, 16)
		Me.op_cu1.TabIndex = 0
		Me.op_cu1.Tag = "1"
		Me.op_cu1.Text = "CU"
		'
		'op_cu2
		'
		Me.op_cu2.Location = New System.Drawing.Point(8, 32)
		Me.op_cu2.Name = "op_cu2"
		Me.op_cu2.Size = New System.Drawing.Size(39, 16)
		Me.op_cu2.TabIndex = 1
		Me.op_cu2.Tag = "1"
		Me.op_cu2.Text = "Cu"
		'
		'gpb_dy
		'
		Me.gpb_dy.Controls.Add(Me.op_dy1)
		Me.gpb_dy.Controls.Add(Me.op_dy2)
		Me.gpb_dy.Location = New System.Drawing.Point(64, 128)
		Me.gpb_dy.Name = "gpb_dy"
		Me.gpb_dy.Size = New System.Drawing.Size(50, 56)
		Me.gpb_dy.TabIndex = 9
		Me.gpb_dy.TabStop = False
		Me.gpb_dy.Text = "dy="
		'
		'op_dy1
		'
		Me.op_dy1.Location = New System.Drawing.Point(8, 16)
		Me.op_dy1.Name = "op_dy1"
		Me.op_dy1.Size = New System.Drawing.Size(39, 16)
		Me.op_dy1.TabIndex = 0
		Me.op_dy1.Tag = "1"
		Me.op_dy1.Text = "DY"
		'
		'op_dy2
		'
		Me.op_dy2.Location = New System.Drawing.Point(8, 32)
		Me.op_dy2.Name = "op_dy2"
		Me.op_dy2.Size = New System.Drawing.Size(39, 16)
		Me.op_dy2.TabIndex = 1
		Me.op_dy2.Tag = "1"
		Me.op_dy2.Text = "Dy"
		'
		'gpb_hf
		'
		Me.gpb_hf.Controls.Add(Me.op_hf1)
		Me.gpb_hf.Controls.Add(Me.op_hf2)
		Me.gpb_hf.Location = New System.Drawing.Point(120, 128)
		Me.gpb_hf.Name = "gpb_hf"
		Me.gpb_hf.Size = New System.Drawing.Size(50, 56)
		Me.gpb_hf.TabIndex = 10
		Me.gpb_hf.TabStop = False
		Me.gpb_hf.Text = "hf="
		'
		'op_hf1
		'
		Me.op_hf1.Location = New System.Drawing.Point(8, 16)
		Me.op_hf1.Name = "op_hf1"
		Me.op_hf1.Size = New System.Drawing.Size(39, 16)
		Me.op_hf1.TabIndex = 0
		Me.op_hf1.Tag = "1"
		Me.op_hf1.Text = "HF"
		'
		'op_hf2
		'
		Me.op_hf2.Location = New System.Drawing.Point(8, 32)
		Me.op_hf2.Name = "op_hf2"
		Me.op_hf2.Size = New System.Drawing.Size(39, 16)
		Me.op_hf2.TabIndex = 1
		Me.op_hf2.Tag = "1"
		Me.op_hf2.Text = "Hf"
		'
		'gpb_nb
		'
		Me.gpb_nb.Controls.Add(Me.op_nb1)
		Me.gpb_nb.Controls.Add(Me.op_nb2)
		Me.gpb_nb.Location = New System.Drawing.Point(288, 128)
		Me.gpb_nb.Name = "gpb_nb"
		Me.gpb_nb.Size = New System.Drawing.Size(50, 56)
		Me.gpb_nb.TabIndex = 13
		Me.gpb_nb.TabStop = False
		Me.gpb_nb.Text = "nb="
		'
		'op_nb1
		'
		Me.op_nb1.Location = New System.Drawing.Point(8, 16)
		Me.op_nb1.Name = "op_nb1"
		Me.op_nb1.Size = New System.Drawing.Size(39, 16)
		Me.op_nb1.TabIndex = 0
		Me.op_nb1.Tag = "1"
		Me.op_nb1.Text = "NB"
		'
		'op_nb2
		'
		Me.op_nb2.Location = New System.Drawing.Point(8, 32)
		Me.op_nb2.Name = "op_nb2"
		Me.op_nb2.Size = New System.Drawing.Size(39, 16)
		Me.op_nb2.TabIndex = 1
		Me.op_nb2.Tag = "1"
		Me.op_nb2.Text = "Nb"
		'
		'gpb_in
		'
		Me.gpb_in.Controls.Add(Me.op_in1)
		Me.gpb_in.Controls.Add(Me.op_in2)
		Me.gpb_in.Location = New System.Drawing.Point(232, 128)
		Me.gpb_in.Name = "gpb_in"
		Me.gpb_in.Size = New System.Drawing.Size(50, 56)
		Me.gpb_in.TabIndex = 12
		Me.gpb_in.TabStop = False
		Me.gpb_in.Text = "in="
		'
		'op_in1
		'
		Me.op_in1.Location = New System.Drawing.Point(8, 16)
		Me.op_in1.Name = "op_in1"
		Me.op_in1.Size = New System.Drawing.Size(39, 16)
		Me.op_in1.TabIndex = 0
		Me.op_in1.Tag = "1"
		Me.op_in1.Text = "IN"
		'
		'op_in2
		'
		Me.op_in2.Location = New System.Drawing.Point(8, 32)
		Me.op_in2.Name = "op_in2"
		Me.op_in2.Size = New System.Drawing.Size(39, 16)
		Me.op_in2.TabIndex = 1
		Me.op_in2.Tag = "1"
		Me.op_in2.Text = "In"
		'
		'gpb_ho
		'
		Me.gpb_ho.Controls.Add(Me.op_ho1)
		Me.gpb_ho.Controls.Add(Me.op_ho2)
		Me.gpb_ho.Location = New System.Drawing.Point(176, 128)
		Me.gpb_ho.Name = "gpb_ho"
		Me.gpb_ho.Size = New System.Drawing.Size(50, 56)
		Me.gpb_ho.TabIndex = 11
		Me.gpb_ho.TabStop = False
		Me.gpb_ho.Text = "ho="
		'
		'op_ho1
		'
		Me.op_ho1.Location = New System.Drawing.Point(8, 16)
		Me.op_ho1.Name = "op_ho1"
		Me.op_ho1.Size = New System.Drawing.Size(39, 16)
		Me.op_ho1.TabIndex = 0
		Me.op_ho1.Tag = "1"
		Me.op_ho1.Text = "HO"
		'
		'op_ho2
		'
		Me.op_ho2.Location = New System.Drawing.Point(8, 32)
		Me.op_ho2.Name = "op_ho2"
		Me.op_ho2.Size = New System.Drawing.Size(39, 16)
		Me.op_ho2.TabIndex = 1
		Me.op_ho2.Tag = "1"
		Me.op_ho2.Text = "Ho"
		'
		'gpb_pb
		'
		Me.gpb_pb.Controls.Add(Me.op_pb1)
		Me.gpb_pb.Controls.Add(Me.op_pb2)
		Me.gpb_pb.Location = New System.Drawing.Point(288, 192)
		Me.gpb_pb.Name = "gpb_pb"
		Me.gpb_pb.Size = New System.Drawing.Size(50, 56)
		Me.gpb_pb.TabIndex = 19
		Me.gpb_pb.TabStop = False
		Me.gpb_pb.Text = "pb="
		'
		'op_pb1
		'
		Me.op_pb1.Location = New System.Drawing.Point(8, 16)
		Me.op_pb1.Name = "op_pb1"
		Me.op_pb1.Size = New System.Drawing.Size(39, 16)
		Me.op_pb1.TabIndex = 0
		Me.op_pb1.Tag = "1"
		Me.op_pb1.Text = "PB"
		'
		'op_pb2
		'
		Me.op_pb2.Location = New System.Drawing.Point(8, 32)
		Me.op_pb2.Name = "op_pb2"
		Me.op_pb2.Size = New System.Drawing.Size(39, 16)
		Me.op_pb2.TabIndex = 1
		Me.op_pb2.Tag = "1"
		Me.op_pb2.Text = "Pb"
		'
		'gpb_os
		'
		Me.gpb_os.Controls.Add(Me.op_os1)
		Me.gpb_os.Controls.Add(Me.op_os2)
		Me.gpb_os.Location = New System.Drawing.Point(232, 192)
		Me.gpb_os.Name = "gpb_os"
		Me.gpb_os.Size = New System.Drawing.Size(50, 56)
		Me.gpb_os.TabIndex = 18
		Me.gpb_os.TabStop = False
		Me.gpb_os.Text = "os="
		'
		'op_os1
		'
		Me.op_os1.Location = New System.Drawing.Point(8, 16)
		Me.op_os1.Name = "op_os1"
		Me.op_os1.Size = New System.Drawing.Size(39, 16)
		Me.op_os1.TabIndex = 0
		Me.op_os1.Tag = "1"
		Me.op_os1.Text = "OS"
		'
		'op_os2
		'
		Me.op_os2.Location = New System.Drawing.Point(8, 32)
		Me.op_os2.Name = "op_os2"
		Me.op_os2.Size = New System.Drawing.Size(39, 16)
		Me.op_os2.TabIndex = 1
		Me.op_os2.Tag = "1"
		Me.op_os2.Text = "Os"
		'
		'gpb_np
		'
		Me.gpb_np.Controls.Add(Me.op_np1)
		Me.gpb_np.Controls.Add(Me.op_np2)
		Me.gpb_np.Location = New System.Drawing.Point(176, 192)
		Me.gpb_np.Name = "gpb_np"
		Me.gpb_np.Size = New System.Drawing.Size(50, 56)
		Me.gpb_np.TabIndex = 17
		Me.gpb_np.TabStop = False
		Me.gpb_np.Text = "np="
		'
		'op_np1
		'
		Me.op_np1.Location = New System.Drawing.Point(8, 16)
		Me.op_np1.Name = "op_np1"
		Me.op_np1.Size = New System.Drawing.Size(39, 16)
		Me.op_np1.TabIndex = 0
		Me.op_np1.Tag = "1"
		Me.op_np1.Text = "NP"
		'
		'op_np2
		'
		Me.op_np2.Location = New System.Drawing.Point(8, 32)
		Me.op_np2.Name = "op_np2"
		Me.op_np2.Size = New System.Drawing.Size(39, 16)
		Me.op_np2.TabIndex = 1
		Me.op_np2.Tag = "1"
		Me.op_np2.Text = "Np"
		'
		'gpb_no
		'
		Me.gpb_no.Controls.Add(Me.op_no1)
		Me.gpb_no.Controls.Add(Me.op_no2)
		Me.gpb_no.Location = New System.Drawing.Point(120, 192)
		Me.gpb_no.Name = "gpb_no"
		Me.gpb_no.Size = New System.Drawing.Size(50, 56)
		Me.gpb_no.TabIndex = 16
		Me.gpb_no.TabStop = False
		Me.gpb_no.Text = "no="
		'
		'op_no1
		'
		Me.op_no1.Location = New System.Drawing.Point(8, 16)
		Me.op_no1.Name = "op_no1"
		Me.op_no1.Size = New System.Drawing.Size(39, 16)
		Me.op_no1.TabIndex = 0
		Me.op_no1.Tag = "1"
		Me.op_no1.Text = "NO"
		'
		'op_no2
		'
		Me.op_no2.Location = New System.Drawing.Point(8, 32)
		Me.op_no2.Name = "op_no2"
		Me.op_no2.Size = New System.Drawing.Size(39, 16)
		Me.op_no2.TabIndex = 1
		Me.op_no2.Tag = "1"
		Me.op_no2.Text = "No"
		'
		'gpb_ni
		'
		Me.gpb_ni.Controls.Add(Me.op_ni1)
		Me.gpb_ni.Controls.Add(Me.op_ni2)
		Me.gpb_ni.Location = New System.Drawing.Point(64, 192)
		Me.gpb_ni.Name = "gpb_ni"
		Me.gpb_ni.Size = New System.Drawing.Size(50, 56)
		Me.gpb_ni.TabIndex = 15
		Me.gpb_ni.TabStop = False
		Me.gpb_ni.Text = "ni="
		'
		'op_ni1
		'
		Me.op_ni1.Location = New System.Drawing.Point(8, 16)
		Me.op_ni1.Name = "op_ni1"
		Me.op_ni1.Size = New System.Drawing.Size(39, 16)
		Me.op_ni1.TabIndex = 0
		Me.op_ni1.Tag = "1"
		Me.op_ni1.Text = "NI"
		'
		'op_ni2
		'
		Me.op_ni2.Location = New System.Drawing.Point(8, 32)
		Me.op_ni2.Name = "op_ni2"
		Me.op_ni2.Size = New System.Drawing.Size(39, 16)
		Me.op_ni2.TabIndex = 1
		Me.op_ni2.Tag = "1"
		Me.op_ni2.Text = "Ni"
		'
		'gpb_nd
		'
		Me.gpb_nd.Controls.Add(Me.op_nd1)
		Me.gpb_nd.Controls.Add(Me.op_nd2)
		Me.gpb_nd.Location = New System.Drawing.Point(8, 192)
		Me.gpb_nd.Name = "gpb_nd"
		Me.gpb_nd.Size = New System.Drawing.Size(50, 56)
		Me.gpb_nd.TabIndex = 14
		Me.gpb_nd.TabStop = False
		Me.gpb_nd.Text = "nd="
		'
		'op_nd1
		'
		Me.op_nd1.Location = New System.Drawing.Point(8, 16)
		Me.op_nd1.Name = "op_nd1"
		Me.op_nd1.Size = New System.Drawing.Size(39, 16)
		Me.op_nd1.TabIndex = 0
		Me.op_nd1.Tag = "1"
		Me.op_nd1.Text = "ND"
		'
		'op_nd2
		'
		Me.op_nd2.Location = New System.Drawing.Point(8, 32)
		Me.op_nd2.Name = "op_nd2"
		Me.op_nd2.Size = New System.Drawing.Size(39, 16)
		Me.op_nd2.TabIndex = 1
		Me.op_nd2.Tag = "1"
		Me.op_nd2.Text = "Nd"
		'
		'gpb_sc
		'
		Me.gpb_sc.Controls.Add(Me.op_sc1)
		Me.gpb_sc.Controls.Add(Me.op_sc2)
		Me.gpb_sc.Location = New System.Drawing.Point(288, 256)
		Me.gpb_sc.Name = "gpb_sc"
		Me.gpb_sc.Size = New System.Drawing.Size(50, 56)
		Me.gpb_sc.TabIndex = 25
		Me.gpb_sc.TabStop = False
		Me.gpb_sc.Text = "sc="
		'
		'op_sc1
		'
		Me.op_sc1.Location = New System.Drawing.Point(8, 16)
		Me.op_sc1.Name = "op_sc1"
		Me.op_sc1.Size = New System.Drawing.Size(39, 16)
		Me.op_sc1.TabIndex = 0
		Me.op_sc1.Tag = "1"
		Me.op_sc1.Text = "SC"
		'
		'op_sc2
		'
		Me.op_sc2.Location = New System.Drawing.Point(8, 32)
		Me.op_sc2.Name = "op_sc2"
		Me.op_sc2.Size = New System.Drawing.Size(39, 16)
		Me.op_sc2.TabIndex = 1
		Me.op_sc2.Tag = "1"
		Me.op_sc2.Text = "Sc"
		'
		'gpb_sb
		'
		Me.gpb_sb.Controls.Add(Me.op_sb1)
		Me.gpb_sb.Controls.Add(Me.op_sb2)
		Me.gpb_sb.Location = New System.Drawing.Point(232, 256)
		Me.gpb_sb.Name = "gpb_sb"
		Me.gpb_sb.Size = New System.Drawing.Size(50, 56)
		Me.gpb_sb.TabIndex = 24
		Me.gpb_sb.TabStop = False
		Me.gpb_sb.Text = "sb="
		'
		'op_sb1
		'
		Me.op_sb1.Location = New System.Drawing.Point(8, 16)
		Me.op_sb1.Name = "op_sb1"
		Me.op_sb1.Size = New System.Drawing.Size(39, 16)
		Me.op_sb1.TabIndex = 0
		Me.op_sb1.Tag = "1"
		Me.op_sb1.Text = "SB"
		'
		'op_sb2
		'
		Me.op_sb2.Location = New System.Drawing.Point(8, 32)
		Me.op_sb2.Name = "op_sb2"
		Me.op_sb2.Size = New System.Drawing.Size(39, 16)
		Me.op_sb2.TabIndex = 1
		Me.op_sb2.Tag = "1"
		Me.op_sb2.Text = "Sb"
		'
		'gpb_pu
		'
		Me.gpb_pu.Controls.Add(Me.op_pu1)
		Me.gpb_pu.Controls.Add(Me.op_pu2)
		Me.gpb_pu.Location = New System.Drawing.Point(176, 256)
		Me.gpb_pu.Name = "gpb_pu"
		Me.gpb_pu.Size = New System.Drawing.Size(50, 56)
		Me.gpb_pu.TabIndex = 23
		Me.gpb_pu.TabStop = False
		Me.gpb_pu.Text = "pu="
		'
		'op_pu1
		'
		Me.op_pu1.Location = New System.Drawing.Point(8, 16)
		Me.op_pu1.Name = "op_pu1"
		Me.op_pu1.Size = New System.Drawing.Size(39, 16)
		Me.op_pu1.TabIndex = 0
		Me.op_pu1.Tag = "1"
		Me.op_pu1.Text = "PU"
		'
		'op_pu2
		'
		Me.op_pu2.Location = New System.Drawing.Point(8, 32)
		Me.op_pu2.Name = "op_pu2"
		Me.op_pu2.Size = New System.Drawing.Size(39, 16)
		Me.op_pu2.TabIndex = 1
		Me.op_pu2.Tag = "1"
		Me.op_pu2.Text = "Pu"
		'
		'gpb_pt
		'
		Me.gpb_pt.Controls.Add(Me.op_pt1)
		Me.gpb_pt.Controls.Add(Me.op_pt2)
		Me.gpb_pt.Location = New System.Drawing.Point(120, 256)
		Me.gpb_pt.Name = "gpb_pt"
		Me.gpb_pt.Size = New System.Drawing.Size(50, 56)
		Me.gpb_pt.TabIndex = 22
		Me.gpb_pt.TabStop = False
		Me.gpb_pt.Text = "pt="
		'
		'op_pt1
		'
		Me.op_pt1.Location = New System.Drawing.Point(8, 16)
		Me.op_pt1.Name = "op_pt1"
		Me.op_pt1.Size = New System.Drawing.Size(39, 16)
		Me.op_pt1.TabIndex = 0
		Me.op_pt1.Tag = "1"
		Me.op_pt1.Text = "PT"
		'
		'op_pt2
		'
		Me.op_pt2.Location = New System.Drawing.Point(8, 32)
		Me.op_pt2.Name = "op_pt2"
		Me.op_pt2.Size = New System.Drawing.Size(39, 16)
		Me.op_pt2.TabIndex = 1
		Me.op_pt2.Tag = "1"
		Me.op_pt2.Text = "Pt"
		'
		'gpb_po
		'
		Me.gpb_po.Controls.Add(Me.op_po1)
		Me.gpb_po.Controls.Add(Me.op_po2)
		Me.gpb_po.Location = New System.Drawing.Point(64, 256)
		Me.gpb_po.Name = "gpb_po"
		Me.gpb_po.Size = New System.Drawing.Size(50, 56)
		Me.gpb_po.TabIndex = 21
		Me.gpb_po.TabStop = False
		Me.gpb_po.Text = "po="
		'
		'op_po1
		'
		Me.op_po1.Location = New System.Drawing.Point(8, 16)
		Me.op_po1.Name = "op_po1"
		Me.op_po1.Size = New System.Drawing.Size(39, 16)
		Me.op_po1.TabIndex = 0
		Me.op_po1.Tag = "1"
		Me.op_po1.Text = "PO"
		'
		'op_po2
		'
		Me.op_po2.Location = New System.Drawing.Point(8, 32)
		Me.op_po2.Name = "op_po2"
		Me.op_po2.Size = New System.Drawing.Size(39, 16)
		Me.op_po2.TabIndex = 1
		Me.op_po2.Tag = "1"
		Me.op_po2.Text = "Po"
		'
		'gpb_pd
		'
		Me.gpb_pd.Controls.Add(Me.op_pd1)
		Me.gpb_pd.Controls.Add(Me.op_pd2)
		Me.gpb_pd.Location = New System.Drawing.Point(8, 256)
		Me.gpb_pd.Name = "gpb_pd"
		Me.gpb_pd.Size = New System.Drawing.Size(50, 56)
		Me.gpb_pd.TabIndex = 20
		Me.gpb_pd.TabStop = False
		Me.gpb_pd.Text = "pd="
		'
		'op_pd1
		'
		Me.op_pd1.Location = New System.Drawing.Point(8, 16)
		Me.op_pd1.Name = "op_pd1"
		Me.op_pd1.Size = New System.Drawing.Size(39, 16)
		Me.op_pd1.TabIndex = 0
		Me.op_pd1.Tag = "1"
		Me.op_pd1.Text = "PD"
		'
		'op_pd2
		'
		Me.op_pd2.Location = New System.Drawing.Point(8, 32)
		Me.op_pd2.Name = "op_pd2"
		Me.op_pd2.Size = New System.Drawing.Size(39, 16)
		Me.op_pd2.TabIndex = 1
		Me.op_pd2.Tag = "1"
		Me.op_pd2.Text = "Pd"
		'
		'gpb_ti
		'
		Me.gpb_ti.Controls.Add(Me.op_ti1)
		Me.gpb_ti.Controls.Add(Me.op_ti2)
		Me.gpb_ti.Location = New System.Drawing.Point(288, 320)
		Me.gpb_ti.Name = "gpb_ti"
		Me.gpb_ti.Size = New System.Drawing.Size(50, 56)
		Me.gpb_ti.TabIndex = 31
		Me.gpb_ti.TabStop = False
		Me.gpb_ti.Text = "ti="
		'
		'op_ti1
		'
		Me.op_ti1.Location = New System.Drawing.Point(8, 16)
		Me.op_ti1.Name = "op_ti1"
		Me.op_ti1.Size = New System.Drawing.Size(39, 16)
		Me.op_ti1.TabIndex = 0
		Me.op_ti1.Tag = "1"
		Me.op_ti1.Text = "TI"
		'
		'op_ti2
		'
		Me.op_ti2.Location = New System.Drawing.Point(8, 32)
		Me.op_ti2.Name = "op_ti2"
		Me.op_ti2.Size = New System.Drawing.Size(39, 16)
		Me.op_ti2.TabIndex = 1
		Me.op_ti2.Tag = "1"
		Me.op_ti2.Text = "Ti"
		'
		'gpb_th
		'
		Me.gpb_th.Controls.Add(Me.op_th1)
		Me.gpb_th.Controls.Add(Me.op_th2)
		Me.gpb_th.Location = New System.Drawing.Point(232, 320)
		Me.gpb_th.Name = "gpb_th"
		Me.gpb_th.Size = New System.Drawing.Size(50, 56)
		Me.gpb_th.TabIndex = 30
		Me.gpb_th.TabStop = False
		Me.gpb_th.Text = "th="
		'
		'op_th1
		'
		Me.op_th1.Location = New System.Drawing.Point(8, 16)
		Me.op_th1.Name = "op_th1"
		Me.op_th1.Size = New System.Drawing.Size(39, 16)
		Me.op_th1.TabIndex = 0
		Me.op_th1.Tag = "1"
		Me.op_th1.Text = "TH"
		'
		'op_th2
		'
		Me.op_th2.Location = New System.Drawing.Point(8, 32)
		Me.op_th2.Name = "op_th2"
		Me.op_th2.Size = New System.Drawing.Size(39, 16)
		Me.op_th2.TabIndex = 1
		Me.op_th2.Tag = "1"
		Me.op_th2.Text = "Th"
		'
		'gpb_tc
		'
		Me.gpb_tc.Controls.Add(Me.op_tc1)
		Me.gpb_tc.Controls.Add(Me.op_tc2)
		Me.gpb_tc.Location = New System.Drawing.Point(176, 320)
		Me.gpb_tc.Name = "gpb_tc"
		Me.gpb_tc.Size = New System.Drawing.Size(50, 56)
		Me.gpb_tc.TabIndex = 29
		Me.gpb_tc.TabStop = False
		Me.gpb_tc.Text = "tc="
		'
		'op_tc1
		'
		Me.op_tc1.Location = New System.Drawing.Point(8, 16)
		Me.op_tc1.Name = "op_tc1"
		Me.op_tc1.Size = New System.Drawing.Size(39, 16)
		Me.op_tc1.TabIndex = 0
		Me.op_tc1.Tag = "1"
		Me.op_tc1.Text = "TC"
		'
		'op_tc2
		'
		Me.op_tc2.Location = New System.Drawing.Point(8, 32)
		Me.op_tc2.Name = "op_tc2"
		Me.op_tc2.Size = New System.Drawing.Size(39, 16)
		Me.op_tc2.TabIndex = 1
		Me.op_tc2.Tag = "1"
		Me.op_tc2.Text = "Tc"
		'
		'gpb_tb
		'
		Me.gpb_tb.Controls.Add(Me.op_tb1)
		Me.gpb_tb.Controls.Add(Me.op_tb2)
		Me.gpb_tb.Location = New System.Drawing.Point(120, 320)
		Me.gpb_tb.Name = "gpb_tb"
		Me.gpb_tb.Size = New System.Drawing.Size(50, 56)
		Me.gpb_tb.TabIndex = 28
		Me.gpb_tb.TabStop = False
		Me.gpb_tb.Text = "tb="
		'
		'op_tb1
		'
		Me.op_tb1.Location = New System.Drawing.Point(8, 16)
		Me.op_tb1.Name = "op_tb1"
		Me.op_tb1.Size = New System.Drawing.Size(39, 16)
		Me.op_tb1.TabIndex = 0
		Me.op_tb1.Tag = "1"
		Me.op_tb1.Text = "TB"
		'
		'op_tb2
		'
		Me.op_tb2.Location = New System.Drawing.Point(8, 32)
		Me.op_tb2.Name = "op_tb2"
		Me.op_tb2.Size = New System.Drawing.Size(39, 16)
		Me.op_tb2.TabIndex = 1
		Me.op_tb2.Tag = "1"
		Me.op_tb2.Text = "Tb"
		'
		'gpb_sn
		'
		Me.gpb_sn.Controls.Add(Me.op_sn1)
		Me.gpb_sn.Controls.Add(Me.op_sn2)
		Me.gpb_sn.Location = New System.Drawing.Point(64, 320)
		Me.gpb_sn.Name = "gpb_sn"
		Me.gpb_sn.Size = New System.Drawing.Size(50, 56)
		Me.gpb_sn.TabIndex = 27
		Me.gpb_sn.TabStop = False
		Me.gpb_sn.Text = "sn="
		'
		'op_sn1
		'
		Me.op_sn1.Location = New System.Drawing.Point(8, 16)
		Me.op_sn1.Name = "op_sn1"
		Me.op_sn1.Size = New System.Drawing.Size(39, 16)
		Me.op_sn1.TabIndex = 0
		Me.op_sn1.Tag = "1"
		Me.op_sn1.Text = "SN"
		'
		'op_sn2
		'
		Me.op_sn2.Location = New System.Drawing.Point(8, 32)
		Me.op_sn2.Name = "op_sn2"
		Me.op_sn2.Size = New System.Drawing.Size(39, 16)
		Me.op_sn2.TabIndex = 1
		Me.op_sn2.Tag = "1"
		Me.op_sn2.Text = "Sn"
		'
		'gpb_si
		'
		Me.gpb_si.Controls.Add(Me.op_si1)
		Me.gpb_si.Controls.Add(Me.op_si2)
		Me.gpb_si.Location = New System.Drawing.Point(8, 320)
		Me.gpb_si.Name = "gpb_si"
		Me.gpb_si.Size = New System.Drawing.Size(50, 56)
		Me.gpb_si.TabIndex = 26
		Me.gpb_si.TabStop = False
		Me.gpb_si.Text = "si="
		'
		'op_si1
		'
		Me.op_si1.Location = New System.Drawing.Point(8, 16)
		Me.op_si1.Name = "op_si1"
		Me.op_si1.Size = New System.Drawing.Size(39, 16)
		Me.op_si1.TabIndex = 0
		Me.op_si1.Tag = "1"
		Me.op_si1.Text = "SI"
		'
		'op_si2
		'
		Me.op_si2.Location = New System.Drawing.Point(8, 32)
		Me.op_si2.Name = "op_si2"
		Me.op_si2.Size = New System.Drawing.Size(39, 16)
		Me.op_si2.TabIndex = 1
		Me.op_si2.Tag = "1"
		Me.op_si2.Text = "Si"
		'
		'gpb_yb
		'
		Me.gpb_yb.Controls.Add(Me.op_yb1)
		Me.gpb_yb.Controls.Add(Me.op_yb2)
		Me.gpb_yb.Location = New System.Drawing.Point(344, 320)
		Me.gpb_yb.Name = "gpb_yb"
		Me.gpb_yb.Size = New System.Drawing.Size(50, 56)
		Me.gpb_yb.TabIndex = 32
		Me.gpb_yb.TabStop = False
		Me.gpb_yb.Text = "yb="
		'
		'op_yb1
		'
		Me.op_yb1.Location = New System.Drawing.Point(8, 16)
		Me.op_yb1.Name = "op_yb1"
		Me.op_yb1.Size = New System.Drawing.Size(39, 16)
		Me.op_yb1.TabIndex = 0
		Me.op_yb1.Tag = "1"
		Me.op_yb1.Text = "YB"
		'
		'op_yb2
		'
		Me.op_yb2.Location = New System.Drawing.Point(8, 32)
		Me.op_yb2.Name = "op_yb2"
		Me.op_yb2.Size = New System.Drawing.Size(39, 16)
		Me.op_yb2.TabIndex = 1
		Me.op_yb2.Tag = "1"
		Me.op_yb2.Text = "Yb"
		'
		'cmdOK
		'
		Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdOK.Location = New System.Drawing.Point(352, 72)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.Size = New System.Drawing.Size(75, 23)
		Me.cmdOK.TabIndex = 33
		Me.cmdOK.Text = "OK"
		'
		'cmdCancel
		'
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdCancel.Location = New System.Drawing.Point(352, 104)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
		Me.cmdCancel.TabIndex = 34
		Me.cmdCancel.Text = "Cancel"
		'
		'cmdResetValues
		'
		Me.cmdResetValues.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdResetValues.Location = New System.Drawing.Point(352, 136)
		Me.cmdResetValues.Name = "cmdResetValues"
		Me.cmdResetValues.Size = New System.Drawing.Size(75, 23)
		Me.cmdResetValues.TabIndex = 35
		Me.cmdResetValues.Text = "&Defaults"
		'
		'lblzDeuteriumLabel
		'
		Me.lblzDeuteriumLabel.Location = New System.Drawing.Point(352, 174)
		Me.lblzDeuteriumLabel.Name = "lblzDeuteriumLabel"
		Me.lblzDeuteriumLabel.Size = New System.Drawing.Size(96, 32)
		Me.lblzDeuteriumLabel.TabIndex = 37
		Me.lblzDeuteriumLabel.Text = "D, d = deuterium  T, t = tritium"
		'
		'lblDescription
		'
		Me.lblDescription.Location = New System.Drawing.Point(24, 8)
		Me.lblDescription.Name = "lblDescription"
		Me.lblDescription.Size = New System.Drawing.Size(400, 48)
		Me.lblDescription.TabIndex = 38
		Me.lblDescription.Text = "lblDescription"
		'
		'SetAmbiguousAtoms
		'
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
		Me.ClientSize = New System.Drawing.Size(442, 392)
		Me.ControlBox = False
		Me.Controls.Add(Me.lblDescription)
		Me.Controls.Add(Me.lblzDeuteriumLabel)
		Me.Controls.Add(Me.cmdResetValues)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.gpb_yb)
		Me.Controls.Add(Me.gpb_ti)
		Me.Controls.Add(Me.gpb_th)
		Me.Controls.Add(Me.gpb_tc)
		Me.Controls.Add(Me.gpb_tb)
		Me.Controls.Add(Me.gpb_sn)
		Me.Controls.Add(Me.gpb_si)
		Me.Controls.Add(Me.gpb_sc)
		Me.Controls.Add(Me.gpb_sb)
		Me.Controls.Add(Me.gpb_pu)
		Me.Controls.Add(Me.gpb_pt)
		Me.Controls.Add(Me.gpb_po)
		Me.Controls.Add(Me.gpb_pd)
		Me.Controls.Add(Me.gpb_pb)
		Me.Controls.Add(Me.gpb_os)
		Me.Controls.Add(Me.gpb_np)
		Me.Controls.Add(Me.gpb_no)
		Me.Controls.Add(Me.gpb_ni)
		Me.Controls.Add(Me.gpb_nd)
		Me.Controls.Add(Me.gpb_nb)
		Me.Controls.Add(Me.gpb_in)
		Me.Controls.Add(Me.gpb_ho)
		Me.Controls.Add(Me.gpb_hf)
		Me.Controls.Add(Me.gpb_dy)
		Me.Controls.Add(Me.gpb_cu)
		Me.Controls.Add(Me.gpb_cs)
		Me.Controls.Add(Me.gpb_co)
		Me.Controls.Add(Me.gpb_cf)
		Me.Controls.Add(Me.gpb_cd)
		Me.Controls.Add(Me.gpb_bk)
		Me.Controls.Add(Me.gpb_bi)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "SetAmbiguousAtoms"
		Me.ShowInTaskbar = False
		Me.Text = "Set Ambiguous Atoms"
		Me.gpb_bi.ResumeLayout(False)
		Me.gpb_bk.ResumeLayout(False)
		Me.gpb_cd.ResumeLayout(False)
		Me.gpb_cf.ResumeLayout(False)
		Me.gpb_co.ResumeLayout(False)
		Me.gpb_cs.ResumeLayout(False)
		Me.gpb_cu.ResumeLayout(False)
		Me.gpb_dy.ResumeLayout(False)
		Me.gpb_hf.ResumeLayout(False)
		Me.gpb_nb.ResumeLayout(False)
		Me.gpb_in.ResumeLayout(False)
		Me.gpb_ho.ResumeLayout(False)
		Me.gpb_pb.ResumeLayout(False)
		Me.gpb_os.ResumeLayout(False)
		Me.gpb_np.ResumeLayout(False)
		Me.gpb_no.ResumeLayout(False)
		Me.gpb_ni.ResumeLayout(False)
		Me.gpb_nd.ResumeLayout(False)
		Me.gpb_sc.ResumeLayout(False)
		Me.gpb_sb.ResumeLayout(False)
		Me.gpb_pu.ResumeLayout(False)
		Me.gpb_pt.ResumeLayout(False)
		Me.gpb_po.ResumeLayout(False)
		Me.gpb_pd.ResumeLayout(False)
		Me.gpb_ti.ResumeLayout(False)
		Me.gpb_th.ResumeLayout(False)
		Me.gpb_tc.ResumeLayout(False)
		Me.gpb_tb.ResumeLayout(False)
		Me.gpb_sn.ResumeLayout(False)
		Me.gpb_si.ResumeLayout(False)
		Me.gpb_yb.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents op_bi1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_bi2 As System.Windows.Forms.RadioButton
	Friend WithEvents gpb_bi As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_bk As System.Windows.Forms.GroupBox
	Friend WithEvents op_bk1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_bk2 As System.Windows.Forms.RadioButton
	Friend WithEvents gpb_cd As System.Windows.Forms.GroupBox
	Friend WithEvents op_cd1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cd2 As System.Windows.Forms.RadioButton
	Friend WithEvents gpb_cf As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_co As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_cs As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_cu As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_dy As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_hf As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_nb As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_in As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_ho As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_pb As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_os As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_np As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_no As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_ni As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_nd As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_sc As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_sb As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_pu As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_pt As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_po As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_pd As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_ti As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_th As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_tc As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_tb As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_sn As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_si As System.Windows.Forms.GroupBox
	Friend WithEvents gpb_yb As System.Windows.Forms.GroupBox
	Friend WithEvents cmdOK As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents cmdResetValues As System.Windows.Forms.Button
	Friend WithEvents lblzDeuteriumLabel As System.Windows.Forms.Label
	Friend WithEvents op_cf1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cf2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_co1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_co2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cs1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cs2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cu1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_cu2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_dy1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_dy2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_hf1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_hf2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_nb1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_in1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_in2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ho1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ho2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_np1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_np2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_no1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_no2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ni1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ni2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_nd1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_nd2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pb1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pb2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_os1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_os2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sc1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sc2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sb1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sb2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pu1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pu2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pt1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pt2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_po1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_po2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pd1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_pd2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ti1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_ti2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_th1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_th2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_tc1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_tc2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_tb1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_tb2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sn1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_sn2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_si1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_si2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_yb1 As System.Windows.Forms.RadioButton
	Friend WithEvents op_yb2 As System.Windows.Forms.RadioButton
	Friend WithEvents op_nb2 As System.Windows.Forms.RadioButton
	Friend WithEvents lblDescription As System.Windows.Forms.Label
End Class
