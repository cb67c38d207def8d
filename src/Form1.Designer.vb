<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AxBeauGaugeCtrlTrial1 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial2 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial3 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial4 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial5 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.AxBeauGaugeCtrlTrial6 = New AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.AxBeauGaugeCtrlTrial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBeauGaugeCtrlTrial6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.BeauGaugeExample055.My.Resources.Resources.Doraemon
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial6)
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial5)
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial4)
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial3)
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial2)
        Me.Panel1.Controls.Add(Me.AxBeauGaugeCtrlTrial1)
        Me.Panel1.Location = New System.Drawing.Point(28, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(405, 458)
        Me.Panel1.TabIndex = 0
        '
        'AxBeauGaugeCtrlTrial1
        '
        Me.AxBeauGaugeCtrlTrial1.Enabled = True
        Me.AxBeauGaugeCtrlTrial1.Location = New System.Drawing.Point(46, 17)
        Me.AxBeauGaugeCtrlTrial1.Name = "AxBeauGaugeCtrlTrial1"
        Me.AxBeauGaugeCtrlTrial1.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial1.Size = New System.Drawing.Size(133, 128)
        Me.AxBeauGaugeCtrlTrial1.TabIndex = 0
        '
        'AxBeauGaugeCtrlTrial2
        '
        Me.AxBeauGaugeCtrlTrial2.Enabled = True
        Me.AxBeauGaugeCtrlTrial2.Location = New System.Drawing.Point(225, 17)
        Me.AxBeauGaugeCtrlTrial2.Name = "AxBeauGaugeCtrlTrial2"
        Me.AxBeauGaugeCtrlTrial2.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial2.Size = New System.Drawing.Size(133, 128)
        Me.AxBeauGaugeCtrlTrial2.TabIndex = 1
        '
        'AxBeauGaugeCtrlTrial3
        '
        Me.AxBeauGaugeCtrlTrial3.Enabled = True
        Me.AxBeauGaugeCtrlTrial3.Location = New System.Drawing.Point(46, 154)
        Me.AxBeauGaugeCtrlTrial3.Name = "AxBeauGaugeCtrlTrial3"
        Me.AxBeauGaugeCtrlTrial3.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial3.Size = New System.Drawing.Size(133, 214)
        Me.AxBeauGaugeCtrlTrial3.TabIndex = 2
        '
        'AxBeauGaugeCtrlTrial4
        '
        Me.AxBeauGaugeCtrlTrial4.Enabled = True
        Me.AxBeauGaugeCtrlTrial4.Location = New System.Drawing.Point(225, 154)
        Me.AxBeauGaugeCtrlTrial4.Name = "AxBeauGaugeCtrlTrial4"
        Me.AxBeauGaugeCtrlTrial4.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial4.Size = New System.Drawing.Size(133, 214)
        Me.AxBeauGaugeCtrlTrial4.TabIndex = 3
        '
        'AxBeauGaugeCtrlTrial5
        '
        Me.AxBeauGaugeCtrlTrial5.Enabled = True
        Me.AxBeauGaugeCtrlTrial5.Location = New System.Drawing.Point(46, 378)
        Me.AxBeauGaugeCtrlTrial5.Name = "AxBeauGaugeCtrlTrial5"
        Me.AxBeauGaugeCtrlTrial5.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial5.Size = New System.Drawing.Size(133, 64)
        Me.AxBeauGaugeCtrlTrial5.TabIndex = 4
        '
        'AxBeauGaugeCtrlTrial6
        '
        Me.AxBeauGaugeCtrlTrial6.Enabled = True
        Me.AxBeauGaugeCtrlTrial6.Location = New System.Drawing.Point(225, 378)
        Me.AxBeauGaugeCtrlTrial6.Name = "AxBeauGaugeCtrlTrial6"
        Me.AxBeauGaugeCtrlTrial6.OcxState = CType(resources.GetObject("AxBeauGaugeCtrlTrial6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBeauGaugeCtrlTrial6.Size = New System.Drawing.Size(133, 64)
        Me.AxBeauGaugeCtrlTrial6.TabIndex = 5
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 505)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "BeauGaugeExample055 - Transparent background"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxBeauGaugeCtrlTrial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBeauGaugeCtrlTrial6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AxBeauGaugeCtrlTrial2 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial1 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial3 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial4 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial6 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents AxBeauGaugeCtrlTrial5 As AxBGV2ActiveXTrialLib.AxBeauGaugeCtrlTrial
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
