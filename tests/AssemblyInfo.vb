' Forms, message boxes and |DataDirectory| are shared by the whole process: one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
