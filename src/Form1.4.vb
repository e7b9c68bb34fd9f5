Imports Microsoft.Win32
Imports System.Resources
Imports System.io.compression
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Security.Permissions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

    ToolStripMenuItem169.Text = "KLOPKA : : 2007"
    '
    'ToolStripMenuItem170
    '
    Me.ToolStripMenuItem170.BackColor = System.Drawing.Color.Gainsboro
    Me.ToolStripMenuItem170.ForeColor = System.Drawing.Color.DimGray
    Me.ToolStripMenuItem170.Image = CType(resources.GetObject("ToolStripMenuItem170.Image"), System.Drawing.Image)
    Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
    Me.ToolStripMenuItem170.Size = New System.Drawing.Size(316, 22)
    Me.ToolStripMenuItem170.Text = "DO KOSKE : : 1996"
    '
    'ToolStripMenuItem171
    '
    Me.ToolStripMenuItem171.BackColor = System.Drawing.Color.Gainsboro
    Me.ToolStripMenuItem171.ForeColor = System.Drawing.Color.DimGray
    Me.ToolStripMenuItem171.Image = CType(resources.GetObject("ToolStripMenuItem171.Image"), System.Drawing.Image)
    Me.ToolStripMenuItem171.Name = "ToolStripMenuItem171"
    Me.ToolStripMenuItem171.Size = New System.Drawing.Size(316, 22)
    Me.ToolStripMenuItem171.Text = "ČEKAJ ME, JA SIGURNO NEĆU DOĆI : : 2009"
    '
    'ToolStripMenuItem172
    '
    Me.ToolStripMenuItem172.BackColor = System.Drawing.Color.Gainsboro
    Me.ToolStripMenuItem172.ForeColor = System.Drawing.Color.DimGray
    Me.ToolStripMenuItem172.Image = CType(resources.GetObject("ToolStripMenuItem172.Image"), System.Drawing.Image)
    Me.ToolStripMenuItem172.Name = "ToolStripMenuItem172"
    Me.ToolStripMenuItem172.Size = New System.Drawing.Size(316, 22)
    Me.ToolStripMenuItem172.Text = "BESA : : 2009"
    '
    'ToolStripMenuItem173
    '
    Me.ToolStripMenuItem173.BackColor = System.Drawing.Color.Gainsboro
    Me.ToolStripMenuItem173.ForeColor = System.Drawing.Color.DimGray
    Me.ToolStripMenuItem173.Image = CType(resources.GetObject("ToolStripMenuItem173.Image"), System.Drawing.Image)
    Me.ToolStripMenuItem173.Name = "ToolStripMenuItem173"
    Me.ToolStripMenuItem173.Size = New System.Drawing.Size(316, 22)
    Me.ToolStripMenuItem173.Text = "LEPOTA POROKA : : 1988"
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Gainsboro
    Me.ClientSize = New System.Drawing.Size(644, 510)
    Me.Controls.Add(Me.WebBrowser1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.Button17)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.FILM)
    Me.Controls.Add(Me.Button8)
    Me.Controls.Add(Me.RichTextBox2)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.MKD)
    Me.Controls.Add(Me.MNE)
    Me.Controls.Add(Me.ListBoxYEMEN)
    Me.Controls.Add(Me.ListBoxVIETNAM)
    Me.Controls.Add(Me.Button16)
    Me.Controls.Add(Me.ListBoxVENEZUELA)
    Me.Controls.Add(Me.ListBoxVATICAN)
    Me.Controls.Add(Me.ListBoxUZBEKISTAN)
    Me.Controls.Add(Me.ListBoxURUGUAY)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.ListBoxUKRAINE)
    Me.Controls.Add(Me.ListBoxUK)
    Me.Controls.Add(Me.ListBoxUAE)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.ListBoxTUNESIA)
    Me.Controls.Add(Me.Flash1)
    Me.Controls.Add(Me.ListBoxTHAILAND)
    Me.Controls.Add(Me.ListBoxTAIWAN)
    Me.Controls.Add(Me.ListBoxSYRIA)
    Me.Controls.Add(Me.ListBoxSWITZERLAND)
    Me.Controls.Add(Me.ListBoxSWEDEN)
    Me.Controls.Add(Me.ListBoxSURINAME)
    Me.Controls.Add(Me.ListBoxSRILANKA)
    Me.Controls.Add(Me.ListBoxSOUTHAFRICA)
    Me.Controls.Add(Me.ListBoxSLOVAKIA)
    Me.Controls.Add(Me.ListBoxTRINIDADANDTOBAGO)
    Me.Controls.Add(Me.ListBoxSAUDIARABIA)
    Me.Controls.Add(Me.ListBoxPORTUGAL)
    Me.Controls.Add(Me.ListBoxPHILIPPINES)
    Me.Controls.Add(Me.ListBoxPERU)
    Me.Controls.Add(Me.ListBoxPAKISTAN)
    Me.Controls.Add(Me.ListBoxOMAN)
    Me.Controls.Add(Me.ListBoxNORWAY)
    Me.Controls.Add(Me.Button10)
    Me.Controls.Add(Me.ListBoxROMANIA)
    Me.Controls.Add(Me.ListBoxNIGERIA)
    Me.Controls.Add(Me.ListBoxNICARAGUA)
    Me.Controls.Add(Me.ListBoxNEWZEALAND)
    Me.Controls.Add(Me.ListBoxNETHERLANDSANTILLES)
    Me.Controls.Add(Me.ListBoxPOLAND)
    Me.Controls.Add(Me.ListBoxNETHERLANDS)
    Me.Controls.Add(Me.ListBoxNEPAL)
    Me.Controls.Add(Me.SRB)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.SVN)
    Me.Controls.Add(Me.HRV)
    Me.Controls.Add(Me.EXTRA)
    Me.Controls.Add(Me.BIH)
    Me.Controls.Add(Me.ListBoxBRAZIL)
    Me.Controls.Add(Me.ListBoxARGENTINA)
    Me.Controls.Add(Me.Button7)
    Me.Controls.Add(Me.ListBoxCAMEROON)
    Me.Controls.Add(Me.ListBoxANTIGUAANDBARBUDA)
    Me.Controls.Add(Me.ListBoxANDORRA)
    Me.Controls.Add(Me.ListBoxBRUNEI)
    Me.Controls.Add(Me.ListBoxBOLIVIA)
    Me.Controls.Add(Me.ListBoxBELGIUM)
    Me.Controls.Add(Me.wmp)
    Me.Controls.Add(Me.ListBoxBAHRAIN)
    Me.Controls.Add(Me.ListBoxAUSTRALIA)
    Me.Controls.Add(Me.ListBoxARMENIA)
    Me.Controls.Add(Me.ListBoxCAMBODIA)
    Me.Controls.Add(Me.ListBoxCANADA)
    Me.Controls.Add(Me.ListBoxCHAD)
    Me.Controls.Add(Me.ListBoxCHINA)
    Me.Controls.Add(Me.ListBoxCHILE)
    Me.Controls.Add(Me.ListBoxCOLOMBIA)
    Me.Controls.Add(Me.ListBoxCONGO)
    Me.Controls.Add(Me.ListBoxCOSTARICA)
    Me.Controls.Add(Me.ComboBox1)
    Me.Controls.Add(Me.ListBoxCOTEDIVOIRE)
    Me.Controls.Add(Me.ListBoxCUBA)
    Me.Controls.Add(Me.ListBoxCYPRUS)
    Me.Controls.Add(Me.ListBoxCZECHREPUBLIC)
    Me.Controls.Add(Me.ListBoxDENMARK)
    Me.Controls.Add(Me.ListBoxDOMINICANREPUBLIC)
    Me.Controls.Add(Me.ListBoxEGYPT)
    Me.Controls.Add(Me.ListBoxFRANCE)
    Me.Controls.Add(Me.ListBoxGEORGIA)
    Me.Controls.Add(Me.ListBoxGERMANY)
    Me.Controls.Add(Me.ListBoxGREECE)
    Me.Controls.Add(Me.ListBoxGUATEMALA)
    Me.Controls.Add(Me.ListBoxHAITI)
    Me.Controls.Add(Me.ListBoxHONDURAS)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.ListBoxHUNGARY)
    Me.Controls.Add(Me.ListBoxICELAND)
    Me.Controls.Add(Me.ListBoxINDIA)
    Me.Controls.Add(Me.ListBoxINDONESIA)
    Me.Controls.Add(Me.ListBoxIRAN)
    Me.Controls.Add(Me.ListBoxIRAQ)
    Me.Controls.Add(Me.ListBoxIRELAND)
    Me.Controls.Add(Me.ListBoxISRAEL)
    Me.Controls.Add(Me.ListBoxITALY)
    Me.Controls.Add(Me.ListBoxJAPAN)
    Me.Controls.Add(Me.ListBoxJORDAN)
    Me.Controls.Add(Me.ListBoxKAZAKHSTAN)
    Me.Controls.Add(Me.ListBoxKOREA)
    Me.Controls.Add(Me.ListBoxKUWAIT)
    Me.Controls.Add(Me.ListBoxKYRGYZSTAN)
    Me.Controls.Add(Me.ListBoxLATVIA)
    Me.Controls.Add(Me.ListBoxLEBANON)
    Me.Controls.Add(Me.ListBoxLIBYA)
    Me.Controls.Add(Me.ListBoxLITHUANIA)
    Me.Controls.Add(Me.ListBoxMALAYSIA)
    Me.Controls.Add(Me.ListBoxMALTA)
    Me.Controls.Add(Me.ListBoxMAURITANIA)
    Me.Controls.Add(Me.ListBoxMEXICO)
    Me.Controls.Add(Me.ListBoxMOLDOVA)
    Me.Controls.Add(Me.ListBoxFINLAND)
    Me.Controls.Add(Me.ListBoxESTONIA)
    Me.Controls.Add(Me.ListBoxELSALVADOR)
    Me.Controls.Add(Me.ListBoxBANGLADESH)
    Me.Controls.Add(Me.ListBoxALBANIA)
    Me.Controls.Add(Me.ListBoxAFGHANISTAN)
    Me.Controls.Add(Me.ListBoxBENIN)
    Me.Controls.Add(Me.ListBoxBELIZE)
    Me.Controls.Add(Me.ListBoxAZERBAIJAN)
    Me.Controls.Add(Me.ListBoxBELARUS)
    Me.Controls.Add(Me.ListBoxAUSTRIA)
    Me.Controls.Add(Me.ListBoxBULGARIA)
    Me.Controls.Add(Me.ListBoxQATAR)
    Me.Controls.Add(Me.ListBoxRUSSIA)
    Me.Controls.Add(Me.ListBoxPUERTORICO)
    Me.Controls.Add(Me.ListBoxUSA)
    Me.Controls.Add(Me.ListBoxTURKEY)
    Me.Controls.Add(Me.ListBoxSPAIN)
    Me.Controls.Add(Me.Button14)
    Me.Controls.Add(Me.Button15)
    Me.Controls.Add(Me.Button11)
    Me.Controls.Add(Me.Button12)
    Me.Controls.Add(Me.Button13)
    Me.Controls.Add(Me.Button9)
    Me.Controls.Add(Me.FAVORITES)
    Me.Controls.Add(Me.Button4)
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(900, 540)
    Me.MinimumSize = New System.Drawing.Size(650, 540)
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "EVVANO PLAYER V1.5"
    CType(Me.wmp, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuSRB.ResumeLayout(False)
    Me.ContextMenuBIH.ResumeLayout(False)
    Me.ContextMenuHRV.ResumeLayout(False)
    Me.ContextMenuMKD.ResumeLayout(False)
    Me.ContextMenuMNE.ResumeLayout(False)
    Me.ContextMenuSVN.ResumeLayout(False)
    Me.ContextMenuEXTRA.ResumeLayout(False)
    Me.ContextMenuNOTIFY.ResumeLayout(False)
    Me.addtofavorites.ResumeLayout(False)
    Me.ContextMenuFAVORITES.ResumeLayout(False)
    CType(Me.Flash1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuFILM.ResumeLayout(False)
    Me.ContextMenuGAMES.ResumeLayout(False)
    Me.StatusStrip1.ResumeLayout(False)
    Me.StatusStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

#End Region

End Class
