Partial Class frmDVDs
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.lstDVDs = New System.Windows.Forms.ListBox
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.lblMatchingVideos = New System.Windows.Forms.Label
        Me.lblVidName = New System.Windows.Forms.Label
        Me.lblFindaDVD = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrint.Location = New System.Drawing.Point(152, 216)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPrint.Size = New System.Drawing.Size(81, 33)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print DVD"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdd.Location = New System.Drawing.Point(24, 216)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAdd.Size = New System.Drawing.Size(81, 33)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Add DVD"
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBack.Location = New System.Drawing.Point(280, 216)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBack.Size = New System.Drawing.Size(81, 33)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "Back"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSearch.Location = New System.Drawing.Point(24, 128)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSearch.Size = New System.Drawing.Size(81, 33)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'lstDVDs
        '
        Me.lstDVDs.BackColor = System.Drawing.SystemColors.Window
        Me.lstDVDs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstDVDs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDVDs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstDVDs.ItemHeight = 14
        Me.lstDVDs.Location = New System.Drawing.Point(176, 88)
        Me.lstDVDs.Name = "lstDVDs"
        Me.lstDVDs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstDVDs.Size = New System.Drawing.Size(185, 102)
        Me.lstDVDs.TabIndex = 1
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.AutoSize = False
        Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(24, 88)
        Me.txtSearch.MaxLength = 0
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearch.Size = New System.Drawing.Size(81, 25)
        Me.txtSearch.TabIndex = 0
        Me.txtSearch.Text = ""
        '
        'lblMatchingVideos
        '
        Me.lblMatchingVideos.BackColor = System.Drawing.SystemColors.Control
        Me.lblMatchingVideos.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMatchingVideos.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatchingVideos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMatchingVideos.Location = New System.Drawing.Point(224, 64)
        Me.lblMatchingVideos.Name = "lblMatchingVideos"
        Me.lblMatchingVideos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMatchingVideos.Size = New System.Drawing.Size(81, 17)
        Me.lblMatchingVideos.TabIndex = 6
        Me.lblMatchingVideos.Text = "Matching Videos"
        '
        'lblVidName
        '
        Me.lblVidName.BackColor = System.Drawing.SystemColors.Control
        Me.lblVidName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVidName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVidName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVidName.Location = New System.Drawing.Point(24, 64)
        Me.lblVidName.Name = "lblVidName"
        Me.lblVidName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVidName.Size = New System.Drawing.Size(89, 17)
        Me.lblVidName.TabIndex = 5
        Me.lblVidName.Text = "Enter Video Name"
        '
        'lblFindaDVD
        '
        Me.lblFindaDVD.BackColor = System.Drawing.SystemColors.Control
        Me.lblFindaDVD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFindaDVD.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFindaDVD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFindaDVD.Location = New System.Drawing.Point(120, 16)
        Me.lblFindaDVD.Name = "lblFindaDVD"
        Me.lblFindaDVD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFindaDVD.Size = New System.Drawing.Size(105, 17)
        Me.lblFindaDVD.TabIndex = 4
        Me.lblFindaDVD.Text = "Find a DVD"
        '
        'frmDVDs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(374, 262)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnPrint, Me.btnAdd, Me.btnBack, Me.btnSearch, Me.lstDVDs, Me.txtSearch, Me.lblMatchingVideos, Me.lblVidName, Me.lblFindaDVD})
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmDVDs"
        Me.Text = "Video List"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblFindaDVD As System.Windows.Forms.Label
    Public WithEvents lstDVDs As System.Windows.Forms.ListBox
    Public WithEvents btnBack As System.Windows.Forms.Button
    Public WithEvents btnSearch As System.Windows.Forms.Button
    Public WithEvents txtSearch As System.Windows.Forms.TextBox
    Public WithEvents lblMatchingVideos As System.Windows.Forms.Label
    Public WithEvents btnAdd As System.Windows.Forms.Button
    Public WithEvents lblVidName As System.Windows.Forms.Label
    Public WithEvents btnPrint As System.Windows.Forms.Button
#End Region
End Class
