Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.GroupBox58.SuspendLayout()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown248, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox112.SuspendLayout()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown252, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox114.SuspendLayout()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox63.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox115.SuspendLayout()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox68.SuspendLayout()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown254, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        CType(Me.NumericUpDown279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox69.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown256, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox116.SuspendLayout()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox65.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown258, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox117.SuspendLayout()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox72.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown260, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox118.SuspendLayout()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox73.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox76.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown282, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox78.SuspendLayout()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown262, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox119.SuspendLayout()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox77.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown264, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox120.SuspendLayout()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox84.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown284, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox86.SuspendLayout()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown266, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox121.SuspendLayout()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox85.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown286, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox90.SuspendLayout()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown268, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox122.SuspendLayout()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox89.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown288, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox94.SuspendLayout()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown270, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox123.SuspendLayout()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox93.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox98.SuspendLayout()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown272, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox97.SuspendLayout()
        Me.GroupBox99.SuspendLayout()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox124.SuspendLayout()
        Me.GroupBox100.SuspendLayout()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox106.SuspendLayout()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown274, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox107.SuspendLayout()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox104.SuspendLayout()
        Me.GroupBox105.SuspendLayout()
        CType(Me.NumericUpDown289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox125.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox102.SuspendLayout()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown276, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox103.SuspendLayout()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox101.SuspendLayout()
        Me.GroupBox108.SuspendLayout()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox126.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox131.SuspendLayout()
        CType(Me.dgv次数分类, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox109.SuspendLayout()
        Me.GroupBox110.SuspendLayout()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv过滤条件, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox111.SuspendLayout()
        CType(Me.NumericUpDown239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox127.SuspendLayout()
        Me.GroupBox130.SuspendLayout()
        CType(Me.NumericUpDown243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown278, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox128.SuspendLayout()
        Me.GroupBox129.SuspendLayout()
        Me.GroupBox132.SuspendLayout()
        CType(Me.dgv过滤记录1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.GroupBox133.SuspendLayout()
        Me.GroupBox134.SuspendLayout()
        CType(Me.NumericUpDown298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown297, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox135.SuspendLayout()
        CType(Me.QQ_dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox136.SuspendLayout()
        Me.GroupBox137.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        CType(Me.NumericUpDown370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox139.SuspendLayout()
        CType(Me.dgv提取结果, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox138.SuspendLayout()
        CType(Me.dgv条件提取, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.NumericUpDown356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown355, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel44.SuspendLayout()
        CType(Me.NumericUpDown350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown354, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox141.SuspendLayout()
        Me.GroupBox140.SuspendLayout()
        CType(Me.dgv分组容错, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        Me.GroupBox142.SuspendLayout()
        CType(Me.NumericUpDown314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox143.SuspendLayout()
        CType(Me.NumericUpDown318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox144.SuspendLayout()
        CType(Me.NumericUpDown322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox145.SuspendLayout()
        Me.GroupBox146.SuspendLayout()
        CType(Me.NumericUpDown326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        Me.GroupBox151.SuspendLayout()
        CType(Me.NumericUpDown336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox150.SuspendLayout()
        CType(Me.NumericUpDown334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox147.SuspendLayout()
        Me.GroupBox148.SuspendLayout()
        CType(Me.NumericUpDown330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox149.SuspendLayout()
        CType(Me.NumericUpDown332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        Me.GroupBox152.SuspendLayout()
        CType(Me.NumericUpDown338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox155.SuspendLayout()
        CType(Me.NumericUpDown346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox156.SuspendLayout()
        CType(Me.NumericUpDown348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox153.SuspendLayout()
        Me.GroupBox154.SuspendLayout()
        CType(Me.NumericUpDown342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage38.SuspendLayout()
        Me.GroupBox159.SuspendLayout()
        CType(Me.dgv历史统计, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel47.SuspendLayout()
        Me.GroupBox161.SuspendLayout()
        CType(Me.NumericUpDown358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown366, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox160.SuspendLayout()
        Me.Panel49.SuspendLayout()
        CType(Me.NumericUpDown365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown362, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel48.SuspendLayout()
        CType(Me.NumericUpDown364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown361, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel46.SuspendLayout()
        CType(Me.NumericUpDown363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown359, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox157.SuspendLayout()
        Me.GroupBox158.SuspendLayout()
        CType(Me.dgv历史过滤, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage39.SuspendLayout()
        CType(Me.NumericUpDown375, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox163.SuspendLayout()
        CType(Me.dgv冷热排序, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown367, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox162.SuspendLayout()
        CType(Me.dgv冷热历史, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage40.SuspendLayout()
        CType(Me.NumericUpDown373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown大底走势统计期数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox165.SuspendLayout()
        CType(Me.dgv大底走势, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox164.SuspendLayout()
        CType(Me.dgv大底走势导入, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown300, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightYellow
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.更新数据ToolStripMenuItem, Me.保存配置文件ToolStripMenuItem, Me.访问官网ToolStripMenuItem, Me.帮助说明ToolStripMenuItem, Me.注册须知ToolStripMenuItem, Me.软件教程ToolStripMenuItem, Me.个人中心ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1004, 25)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '更新数据ToolStripMenuItem
        '
        Me.更新数据ToolStripMenuItem.Name = "更新数据ToolStripMenuItem"
        Me.更新数据ToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.更新数据ToolStripMenuItem.Text = "将结果写入表"
        '
        '保存配置文件ToolStripMenuItem
        '
        Me.保存配置文件ToolStripMenuItem.Name = "保存配置文件ToolStripMenuItem"
        Me.保存配置文件ToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.保存配置文件ToolStripMenuItem.Text = "保存配置文件"
        '
        '访问官网ToolStripMenuItem
        '
        Me.访问官网ToolStripMenuItem.Name = "访问官网ToolStripMenuItem"
        Me.访问官网ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.访问官网ToolStripMenuItem.Text = "访问官网"
        '
        '帮助说明ToolStripMenuItem
        '
        Me.帮助说明ToolStripMenuItem.Name = "帮助说明ToolStripMenuItem"
        Me.帮助说明ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.帮助说明ToolStripMenuItem.Text = "帮助说明"
        '
        '注册须知ToolStripMenuItem
        '
        Me.注册须知ToolStripMenuItem.Name = "注册须知ToolStripMenuItem"
        Me.注册须知ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.注册须知ToolStripMenuItem.Text = "注册须知"
        '
        '软件教程ToolStripMenuItem
        '
        Me.软件教程ToolStripMenuItem.Name = "软件教程ToolStripMenuItem"
        Me.软件教程ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.软件教程ToolStripMenuItem.Text = "软件教程"
        '
        '个人中心ToolStripMenuItem
        '
        Me.个人中心ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.充值ToolStripMenuItem, Me.付费记录ToolStripMenuItem, Me.复制邀请码ToolStripMenuItem, Me.绑定手机号ToolStripMenuItem})
        Me.个人中心ToolStripMenuItem.Name = "个人中心ToolStripMenuItem"
        Me.个人中心ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.个人中心ToolStripMenuItem.Text = "个人中心"
        '
        '充值ToolStripMenuItem
        '
        Me.充值ToolStripMenuItem.Name = "充值ToolStripMenuItem"
        Me.充值ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.充值ToolStripMenuItem.Text = "我要充值"
        '
        '付费记录ToolStripMenuItem
        '
        Me.付费记录ToolStripMenuItem.Name = "付费记录ToolStripMenuItem"
        Me.付费记录ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.付费记录ToolStripMenuItem.Text = "查看付费记录"
        '
        '复制邀请码ToolStripMenuItem
        '
        Me.复制邀请码ToolStripMenuItem.Name = "复制邀请码ToolStripMenuItem"
        Me.复制邀请码ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.复制邀请码ToolStripMenuItem.Text = "复制我的邀请码"
        '
        '绑定手机号ToolStripMenuItem
        '
        Me.绑定手机号ToolStripMenuItem.Name = "绑定手机号ToolStripMenuItem"
        Me.绑定手机号ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.绑定手机号ToolStripMenuItem.Text = "修改绑定手机号"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 651)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1004, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(883, 320)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(86, 33)
        Me.Button44.TabIndex = 26
        Me.Button44.Text = "写入触发时间"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LightBlue
        Me.Button22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(883, 94)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(86, 33)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "行格式清空"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.Location = New System.Drawing.Point(913, 159)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 12)
        Me.Label59.TabIndex = 17
        Me.Label59.Text = "词典输出"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage32)
        Me.TabControl2.Controls.Add(Me.TabPage33)
        Me.TabControl2.Controls.Add(Me.TabPage34)
        Me.TabControl2.Controls.Add(Me.TabPage35)
        Me.TabControl2.Controls.Add(Me.TabPage36)
        Me.TabControl2.Controls.Add(Me.TabPage37)
        Me.TabControl2.Controls.Add(Me.TabPage38)
        Me.TabControl2.Controls.Add(Me.TabPage39)
        Me.TabControl2.Controls.Add(Me.TabPage40)
        Me.TabControl2.Location = New System.Drawing.Point(12, 44)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(852, 604)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel36)
        Me.TabPage7.Controls.Add(Me.Panel37)
        Me.TabPage7.Controls.Add(Me.Panel29)
        Me.TabPage7.Controls.Add(Me.Panel26)
        Me.TabPage7.Controls.Add(Me.Panel27)
        Me.TabPage7.Controls.Add(Me.Panel28)
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Controls.Add(Me.Panel25)
        Me.TabPage7.Controls.Add(Me.Panel24)
        Me.TabPage7.Controls.Add(Me.Panel8)
        Me.TabPage7.Controls.Add(Me.Panel16)
        Me.TabPage7.Controls.Add(Me.Panel1)
        Me.TabPage7.Controls.Add(Me.Panel5)
        Me.TabPage7.Controls.Add(Me.Panel2)
        Me.TabPage7.Controls.Add(Me.Panel3)
        Me.TabPage7.Controls.Add(Me.Panel6)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Controls.Add(Me.Panel质数个数)
        Me.TabPage7.Controls.Add(Me.Panel奇数个数)
        Me.TabPage7.Controls.Add(Me.Panel大数个数)
        Me.TabPage7.Controls.Add(Me.Panel合跨差)
        Me.TabPage7.Controls.Add(Me.Panel合跨合)
        Me.TabPage7.Controls.Add(Me.Panel最大号)
        Me.TabPage7.Controls.Add(Me.Panel中间号)
        Me.TabPage7.Controls.Add(Me.Panel最小号)
        Me.TabPage7.Controls.Add(Me.Panel杀号)
        Me.TabPage7.Controls.Add(Me.Panel跨度)
        Me.TabPage7.Controls.Add(Me.Panel和尾)
        Me.TabPage7.Controls.Add(Me.Panel胆码)
        Me.TabPage7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TabPage7.Location = New System.Drawing.Point(4, 49)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(844, 551)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "综合过滤1"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.CheckBox128)
        Me.Panel36.Controls.Add(Me.RadioButton125)
        Me.Panel36.Controls.Add(Me.RadioButton126)
        Me.Panel36.Controls.Add(Me.TextBox63)
        Me.Panel36.Controls.Add(Me.Label117)
        Me.Panel36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel36.Location = New System.Drawing.Point(385, 452)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(363, 30)
        Me.Panel36.TabIndex = 37
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Checked = True
        Me.CheckBox128.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox128.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox128.Location = New System.Drawing.Point(272, 7)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox128.TabIndex = 12
        Me.CheckBox128.Text = "反选"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'RadioButton125
        '
        Me.RadioButton125.AutoSize = True
        Me.RadioButton125.Checked = True
        Me.RadioButton125.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton125.Location = New System.Drawing.Point(237, 7)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton125.TabIndex = 11
        Me.RadioButton125.TabStop = True
        Me.RadioButton125.Text = "或"
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'RadioButton126
        '
        Me.RadioButton126.AutoSize = True
        Me.RadioButton126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton126.Location = New System.Drawing.Point(202, 7)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton126.TabIndex = 10
        Me.RadioButton126.Text = "与"
        Me.RadioButton126.UseVisualStyleBackColor = True
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(114, 5)
        Me.TextBox63.Name = "TextBox63"
    End Sub

End Class
