' Centry's tests share the program's modules (logged user, configuration, open windows): they run one after another.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
