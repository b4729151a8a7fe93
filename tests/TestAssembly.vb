' GlobalValues and the WinForms message loop are shared by the whole process: the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
