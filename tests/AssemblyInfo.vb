' Windows Forms under Mono crashes the test host when forms are made on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
