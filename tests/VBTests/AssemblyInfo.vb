' The forms share one Windows Forms driver.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
