Partial Public Class cntGear
    Inherits UserControl

#Region "Variables"

#End Region

#Region "Funciones"

#Region "Funciones Declarativa"

#End Region

#End Region

#Region "Metodos"

#Region "Metodos de Interface"

    ''' <summary>
    ''' Enables the edit controls for gears 4 to 8 up to the count chosen in numNrGear, and disables
    ''' the rest. Gears 1 to 3 have no controls here, so they stay editable for every count. Each
    ''' branch sets all five gear groups explicitly, so the result never depends on what an earlier
    ''' call left behind.
    ''' </summary>
    Private Sub SetGearAmount()
        ' The count is compared as a whole number from 3 to 8. Any other value, including a
        ' fractional one, matches no branch and leaves every control as it was. Widening the range
        ' of numNrGear therefore needs a matching branch here.
        Select Case numNrGear.Value
            ' Three gears: every control for gears 4 to 8 is off.
            Case 3
                ' With a count of 3 the Select Case lands here, so gear 4 is the lowest gear
                ' turned off. Each location block has seven controls: the five labels ending in
                ' Location, LocationXVal, LocationYVal, LocationZVal and RngVal, plus the change
                ' button and the text box. Setting Enabled to False greys them and blocks input,
                ' but it does not clear their Text. Whatever was shown for a gear stays visible
                ' while that gear is off.
                lblGear4Location.Enabled = False
                lblGear4LocationXVal.Enabled = False
                lblGear4LocationYVal.Enabled = False
                lblGear4LocationZVal.Enabled = False
                lblGear4RngVal.Enabled = False
                btnGear4LocChange.Enabled = False
                txtGear4Location.Enabled = False

                ' Gear 5's seven location controls mirror gear 4's. Clearing them here matters
                ' when the count falls straight from a high value to 3. For example, going from 8
                ' to 3 in one step reaches this branch. Without these lines, gear 5 would keep the
                ' True it was given in Case 8.
                lblGear5Location.Enabled = False
                lblGear5LocationXVal.Enabled = False
                lblGear5LocationYVal.Enabled = False
                lblGear5LocationZVal.Enabled = False
                lblGear5RngVal.Enabled = False
                btnGear5LocChange.Enabled = False
                txtGear5Location.Enabled = False

                ' Gear 6 gets the same seven-control treatment. Going from 6 to 3, this block is
                ' what turns gear 6 off again, because Case 6 had left all seven of its controls
                ' enabled.
                lblGear6Location.Enabled = False
                lblGear6LocationXVal.Enabled = False
                lblGear6LocationYVal.Enabled = False
                lblGear6LocationZVal.Enabled = False
                lblGear6RngVal.Enabled = False
                btnGear6LocChange.Enabled = False
                txtGear6Location.Enabled = False

                ' Gear 7's location block. It is enabled only in Cases 7 and 8, so only a drop
                ' from one of those two counts finds it enabled when this line runs.
                lblGear7Location.Enabled = False
                lblGear7LocationXVal.Enabled = False
                lblGear7LocationYVal.Enabled = False
                lblGear7LocationZVal.Enabled = False
                lblGear7RngVal.Enabled = False
                btnGear7LocChange.Enabled = False
                txtGear7Location.Enabled = False

                ' Gear 8's location block. It is the only gear whose controls are off in every
                ' branch except Case 8.
                lblGear8Location.Enabled = False
                lblGear8LocationXVal.Enabled = False
                lblGear8LocationYVal.Enabled = False
                lblGear8LocationZVal.Enabled = False
                lblGear8RngVal.Enabled = False
                btnGear8LocChange.Enabled = False
                txtGear8Location.Enabled = False

                ' Wheel radius, maximum compression and maximum extension each have one block per
                ' gear from 4 to 8. They follow the same rule as the location blocks above, so a
                ' gear's location and animation fields are always enabled or disabled together.
                ' Adding a control to one gear means adding it to that gear's block in all six
                ' branches.
                lblAnimWheelRadius4.Enabled = False
                ' Each animation block has four controls: the plain label, the label ending in
                ' Val, and the num and txt controls with the same suffix. Across the three
                ' animation groups, gears 4 to 8 account for fifteen blocks. Together with the
                ' five location blocks, each branch makes 95 assignments: 5 × 7 + 15 × 4.
                lblAnimWheelRadius4Val.Enabled = False
                numAnimWheelRadius4.Enabled = False
                txtAnimWheelRadius4.Enabled = False

                lblAnimWheelRadius5.Enabled = False
                lblAnimWheelRadius5Val.Enabled = False
                numAnimWheelRadius5.Enabled = False
                txtAnimWheelRadius5.Enabled = False

                lblAnimWheelRadius6.Enabled = False
                lblAnimWheelRadius6Val.Enabled = False
                numAnimWheelRadius6.Enabled = False
                txtAnimWheelRadius6.Enabled = False

                lblAnimWheelRadius7.Enabled = False
                lblAnimWheelRadius7Val.Enabled = False
                numAnimWheelRadius7.Enabled = False
                txtAnimWheelRadius7.Enabled = False

                lblAnimWheelRadius8.Enabled = False
                lblAnimWheelRadius8Val.Enabled = False
                numAnimWheelRadius8.Enabled = False
                txtAnimWheelRadius8.Enabled = False

                ' The maximum compression blocks follow the wheel radius blocks in the same gear
                ' order, 4 to 8. The only difference between the groups is the name stem, so a
                ' search for a gear number finds all of that gear's blocks.
                lblAnimGearMaxComp4.Enabled = False
                lblAnimGearMaxComp4Val.Enabled = False
                numAnimGearMaxComp4.Enabled = False
                txtAnimGearMaxComp4.Enabled = False

                lblAnimGearMaxComp5.Enabled = False
                lblAnimGearMaxComp5Val.Enabled = False
                numAnimGearMaxComp5.Enabled = False
                txtAnimGearMaxComp5.Enabled = False

                lblAnimGearMaxComp6.Enabled = False
                lblAnimGearMaxComp6Val.Enabled = False
                numAnimGearMaxComp6.Enabled = False
                txtAnimGearMaxComp6.Enabled = False

                lblAnimGearMaxComp7.Enabled = False
                lblAnimGearMaxComp7Val.Enabled = False
                numAnimGearMaxComp7.Enabled = False
                txtAnimGearMaxComp7.Enabled = False

                lblAnimGearMaxComp8.Enabled = False
                lblAnimGearMaxComp8Val.Enabled = False
                numAnimGearMaxComp8.Enabled = False
                txtAnimGearMaxComp8.Enabled = False

                ' The maximum extension blocks close out the branch. After this group, every one
                ' of the 95 controls handled by this method has been given a value for a count of
                ' 3.
                lblAnimGearMaxExt4.Enabled = False
                lblAnimGearMaxExt4Val.Enabled = False
                numAnimGearMaxExt4.Enabled = False
                txtAnimGearMaxExt4.Enabled = False

                lblAnimGearMaxExt5.Enabled = False
                lblAnimGearMaxExt5Val.Enabled = False
                numAnimGearMaxExt5.Enabled = False
                txtAnimGearMaxExt5.Enabled = False

                lblAnimGearMaxExt6.Enabled = False
                lblAnimGearMaxExt6Val.Enabled = False
                numAnimGearMaxExt6.Enabled = False
                txtAnimGearMaxExt6.Enabled = False

                lblAnimGearMaxExt7.Enabled = False
                lblAnimGearMaxExt7Val.Enabled = False
                numAnimGearMaxExt7.Enabled = False
                txtAnimGearMaxExt7.Enabled = False

                lblAnimGearMaxExt8.Enabled = False
                lblAnimGearMaxExt8Val.Enabled = False
                numAnimGearMaxExt8.Enabled = False
                txtAnimGearMaxExt8.Enabled = False
            ' Four gears: only the gear 4 blocks are on, and gears 5 to 8 are off.
            Case 4
                ' A count of 4 lands here. In every branch the rule is the same: gear g's blocks
                ' are on exactly when g is no greater than the count. So here g = 4 is on and g =
                ' 5 to 8 are off. Stepping from 3 to 4 re-enables gear 4's controls, and any
                ' values they held before reappear unchanged.
                lblGear4Location.Enabled = True
                lblGear4LocationXVal.Enabled = True
                lblGear4LocationYVal.Enabled = True
                lblGear4LocationZVal.Enabled = True
                lblGear4RngVal.Enabled = True
                btnGear4LocChange.Enabled = True
                txtGear4Location.Enabled = True

                ' Gear 5 is the first gear that stays off with four gears. Stepping down from 5 to
                ' 4 relies on this line to switch off what Case 5 enabled.
                lblGear5Location.Enabled = False
                lblGear5LocationXVal.Enabled = False
                lblGear5LocationYVal.Enabled = False
                lblGear5LocationZVal.Enabled = False
                lblGear5RngVal.Enabled = False
                btnGear5LocChange.Enabled = False
                txtGear5Location.Enabled = False

                ' Gears 6 to 8 are turned off again here, even though a step up from 3 would
                ' already have left them off. A jump down from 6, 7 or 8 needs these assignments.
                lblGear6Location.Enabled = False
                lblGear6LocationXVal.Enabled = False
                lblGear6LocationYVal.Enabled = False
                lblGear6LocationZVal.Enabled = False
                lblGear6RngVal.Enabled = False
                btnGear6LocChange.Enabled = False
                txtGear6Location.Enabled = False

                lblGear7Location.Enabled = False
                lblGear7LocationXVal.Enabled = False
                lblGear7LocationYVal.Enabled = False
                lblGear7LocationZVal.Enabled = False
                lblGear7RngVal.Enabled = False
                btnGear7LocChange.Enabled = False
                txtGear7Location.Enabled = False

                lblGear8Location.Enabled = False
                lblGear8LocationXVal.Enabled = False
                lblGear8LocationYVal.Enabled = False
                lblGear8LocationZVal.Enabled = False
                lblGear8RngVal.Enabled = False
                btnGear8LocChange.Enabled = False
                txtGear8Location.Enabled = False

                ' Gear 4's wheel radius block is turned on here, which matches its location block
                ' above, so gear 4 is fully editable with four gears.
                lblAnimWheelRadius4.Enabled = True
                lblAnimWheelRadius4Val.Enabled = True
                numAnimWheelRadius4.Enabled = True
                txtAnimWheelRadius4.Enabled = True

                ' Gears 5 to 8 have their wheel radius blocks disabled, using the same g > 4
                ' cutoff as the location section.
                lblAnimWheelRadius5.Enabled = False
                lblAnimWheelRadius5Val.Enabled = False
                numAnimWheelRadius5.Enabled = False
                txtAnimWheelRadius5.Enabled = False

                lblAnimWheelRadius6.Enabled = False
                lblAnimWheelRadius6Val.Enabled = False
                numAnimWheelRadius6.Enabled = False
                txtAnimWheelRadius6.Enabled = False

                lblAnimWheelRadius7.Enabled = False
                lblAnimWheelRadius7Val.Enabled = False
                numAnimWheelRadius7.Enabled = False
                txtAnimWheelRadius7.Enabled = False

                lblAnimWheelRadius8.Enabled = False
                lblAnimWheelRadius8Val.Enabled = False
                numAnimWheelRadius8.Enabled = False
                txtAnimWheelRadius8.Enabled = False

                ' Gear 4's maximum compression block is enabled. Gears 5 to 8 are disabled just
                ' below.
                lblAnimGearMaxComp4.Enabled = True
                lblAnimGearMaxComp4Val.Enabled = True
                numAnimGearMaxComp4.Enabled = True
                txtAnimGearMaxComp4.Enabled = True

                lblAnimGearMaxComp5.Enabled = False
                lblAnimGearMaxComp5Val.Enabled = False
                numAnimGearMaxComp5.Enabled = False
                txtAnimGearMaxComp5.Enabled = False

                lblAnimGearMaxComp6.Enabled = False
                lblAnimGearMaxComp6Val.Enabled = False
                numAnimGearMaxComp6.Enabled = False
                txtAnimGearMaxComp6.Enabled = False

                lblAnimGearMaxComp7.Enabled = False
                lblAnimGearMaxComp7Val.Enabled = False
                numAnimGearMaxComp7.Enabled = False
                txtAnimGearMaxComp7.Enabled = False

                lblAnimGearMaxComp8.Enabled = False
                lblAnimGearMaxComp8Val.Enabled = False
                numAnimGearMaxComp8.Enabled = False
                txtAnimGearMaxComp8.Enabled = False

                ' Gear 4's maximum extension block is enabled. It is the last enabled block in
                ' this branch, and the remaining extension blocks for 5 to 8 are set off.
                lblAnimGearMaxExt4.Enabled = True
                lblAnimGearMaxExt4Val.Enabled = True
                numAnimGearMaxExt4.Enabled = True
                txtAnimGearMaxExt4.Enabled = True

                lblAnimGearMaxExt5.Enabled = False
                lblAnimGearMaxExt5Val.Enabled = False
                numAnimGearMaxExt5.Enabled = False
                txtAnimGearMaxExt5.Enabled = False

                lblAnimGearMaxExt6.Enabled = False
                lblAnimGearMaxExt6Val.Enabled = False
                numAnimGearMaxExt6.Enabled = False
                txtAnimGearMaxExt6.Enabled = False

                lblAnimGearMaxExt7.Enabled = False
                lblAnimGearMaxExt7Val.Enabled = False
                numAnimGearMaxExt7.Enabled = False
                txtAnimGearMaxExt7.Enabled = False

                lblAnimGearMaxExt8.Enabled = False
                lblAnimGearMaxExt8Val.Enabled = False
                numAnimGearMaxExt8.Enabled = False
                txtAnimGearMaxExt8.Enabled = False
            ' Five gears: gears 4 and 5 are on, and gears 6 to 8 are off.
            Case 5
                ' A count of 5 lands here. Gears 4 and 5 are the two gears enabled, so these first
                ' two location blocks are True. As a worked case, changing from 3 to 5 in one step
                ' re-enables both gears in this single call.
                lblGear4Location.Enabled = True
                lblGear4LocationXVal.Enabled = True
                lblGear4LocationYVal.Enabled = True
                lblGear4LocationZVal.Enabled = True
                lblGear4RngVal.Enabled = True
                btnGear4LocChange.Enabled = True
                txtGear4Location.Enabled = True

                lblGear5Location.Enabled = True
                lblGear5LocationXVal.Enabled = True
                lblGear5LocationYVal.Enabled = True
                lblGear5LocationZVal.Enabled = True
                lblGear5RngVal.Enabled = True
                btnGear5LocChange.Enabled = True
                txtGear5Location.Enabled = True

                ' Gear 6 is the cutoff for five gears, because 6 is greater than 5. From here down
                ' to gear 8 the location controls are set to False.
                lblGear6Location.Enabled = False
                lblGear6LocationXVal.Enabled = False
                lblGear6LocationYVal.Enabled = False
                lblGear6LocationZVal.Enabled = False
                lblGear6RngVal.Enabled = False
                btnGear6LocChange.Enabled = False
                txtGear6Location.Enabled = False

                lblGear7Location.Enabled = False
                lblGear7LocationXVal.Enabled = False
                lblGear7LocationYVal.Enabled = False
                lblGear7LocationZVal.Enabled = False
                lblGear7RngVal.Enabled = False
                btnGear7LocChange.Enabled = False
                txtGear7Location.Enabled = False

                lblGear8Location.Enabled = False
                lblGear8LocationXVal.Enabled = False
                lblGear8LocationYVal.Enabled = False
                lblGear8LocationZVal.Enabled = False
                lblGear8RngVal.Enabled = False
                btnGear8LocChange.Enabled = False
                txtGear8Location.Enabled = False

                ' Wheel radius for gears 4 and 5 is enabled. This matches the two enabled location
                ' blocks at the top of the branch.
                lblAnimWheelRadius4.Enabled = True
                lblAnimWheelRadius4Val.Enabled = True
                numAnimWheelRadius4.Enabled = True
                txtAnimWheelRadius4.Enabled = True

                lblAnimWheelRadius5.Enabled = True
                lblAnimWheelRadius5Val.Enabled = True
                numAnimWheelRadius5.Enabled = True
                txtAnimWheelRadius5.Enabled = True

                ' Wheel radius for gears 6, 7 and 8 is disabled, so a drop from 8 to 5 greys these
                ' three blocks.
                lblAnimWheelRadius6.Enabled = False
                lblAnimWheelRadius6Val.Enabled = False
                numAnimWheelRadius6.Enabled = False
                txtAnimWheelRadius6.Enabled = False

                lblAnimWheelRadius7.Enabled = False
                lblAnimWheelRadius7Val.Enabled = False
                numAnimWheelRadius7.Enabled = False
                txtAnimWheelRadius7.Enabled = False

                lblAnimWheelRadius8.Enabled = False
                lblAnimWheelRadius8Val.Enabled = False
                numAnimWheelRadius8.Enabled = False
                txtAnimWheelRadius8.Enabled = False

                ' Maximum compression for gears 4 and 5 is on, using the same two-gear split as
                ' the location and wheel radius groups.
                lblAnimGearMaxComp4.Enabled = True
                lblAnimGearMaxComp4Val.Enabled = True
                numAnimGearMaxComp4.Enabled = True
                txtAnimGearMaxComp4.Enabled = True

                lblAnimGearMaxComp5.Enabled = True
                lblAnimGearMaxComp5Val.Enabled = True
                numAnimGearMaxComp5.Enabled = True
                txtAnimGearMaxComp5.Enabled = True

                ' Maximum compression for gears 6 to 8 is off.
                lblAnimGearMaxComp6.Enabled = False
                lblAnimGearMaxComp6Val.Enabled = False
                numAnimGearMaxComp6.Enabled = False
                txtAnimGearMaxComp6.Enabled = False

                lblAnimGearMaxComp7.Enabled = False
                lblAnimGearMaxComp7Val.Enabled = False
                numAnimGearMaxComp7.Enabled = False
                txtAnimGearMaxComp7.Enabled = False

                lblAnimGearMaxComp8.Enabled = False
                lblAnimGearMaxComp8Val.Enabled = False
                numAnimGearMaxComp8.Enabled = False
                txtAnimGearMaxComp8.Enabled = False

                ' Maximum extension for gears 4 and 5 is on.
                lblAnimGearMaxExt4.Enabled = True
                lblAnimGearMaxExt4Val.Enabled = True
                numAnimGearMaxExt4.Enabled = True
                txtAnimGearMaxExt4.Enabled = True

                lblAnimGearMaxExt5.Enabled = True
                lblAnimGearMaxExt5Val.Enabled = True
                numAnimGearMaxExt5.Enabled = True
                txtAnimGearMaxExt5.Enabled = True

                ' Maximum extension for gears 6 to 8 is off. This leaves 6 enabled blocks and 14
                ' disabled ones across the branch's 20 blocks.
                lblAnimGearMaxExt6.Enabled = False
                lblAnimGearMaxExt6Val.Enabled = False
                numAnimGearMaxExt6.Enabled = False
                txtAnimGearMaxExt6.Enabled = False

                lblAnimGearMaxExt7.Enabled = False
                lblAnimGearMaxExt7Val.Enabled = False
                numAnimGearMaxExt7.Enabled = False
                txtAnimGearMaxExt7.Enabled = False

                lblAnimGearMaxExt8.Enabled = False
                lblAnimGearMaxExt8Val.Enabled = False
                numAnimGearMaxExt8.Enabled = False
                txtAnimGearMaxExt8.Enabled = False
            ' Six gears: gears 4 to 6 are on, and gears 7 and 8 are off.
            Case 6
                ' A count of 6 lands here, which enables gears 4, 5 and 6. Moving from 5 to 6
                ' changes only gear 6's blocks in effect, but every block is still assigned again.
                lblGear4Location.Enabled = True
                lblGear4LocationXVal.Enabled = True
                lblGear4LocationYVal.Enabled = True
                lblGear4LocationZVal.Enabled = True
                lblGear4RngVal.Enabled = True
                btnGear4LocChange.Enabled = True
                txtGear4Location.Enabled = True

                lblGear5Location.Enabled = True
                lblGear5LocationXVal.Enabled = True
                lblGear5LocationYVal.Enabled = True
                lblGear5LocationZVal.Enabled = True
                lblGear5RngVal.Enabled = True
                btnGear5LocChange.Enabled = True
                txtGear5Location.Enabled = True

                lblGear6Location.Enabled = True
                lblGear6LocationXVal.Enabled = True
                lblGear6LocationYVal.Enabled = True
                lblGear6LocationZVal.Enabled = True
                lblGear6RngVal.Enabled = True
                btnGear6LocChange.Enabled = True
                txtGear6Location.Enabled = True

                ' Gear 7 is the first disabled gear for six gears. Its location controls and gear
                ' 8's are set to False.
                lblGear7Location.Enabled = False
                lblGear7LocationXVal.Enabled = False
                lblGear7LocationYVal.Enabled = False
                lblGear7LocationZVal.Enabled = False
                lblGear7RngVal.Enabled = False
                btnGear7LocChange.Enabled = False
                txtGear7Location.Enabled = False

                lblGear8Location.Enabled = False
                lblGear8LocationXVal.Enabled = False
                lblGear8LocationYVal.Enabled = False
                lblGear8LocationZVal.Enabled = False
                lblGear8RngVal.Enabled = False
                btnGear8LocChange.Enabled = False
                txtGear8Location.Enabled = False

                ' Wheel radius for gears 4 to 6 is on, three blocks in a row.
                lblAnimWheelRadius4.Enabled = True
                lblAnimWheelRadius4Val.Enabled = True
                numAnimWheelRadius4.Enabled = True
                txtAnimWheelRadius4.Enabled = True

                lblAnimWheelRadius5.Enabled = True
                lblAnimWheelRadius5Val.Enabled = True
                numAnimWheelRadius5.Enabled = True
                txtAnimWheelRadius5.Enabled = True

                lblAnimWheelRadius6.Enabled = True
                lblAnimWheelRadius6Val.Enabled = True
                numAnimWheelRadius6.Enabled = True
                txtAnimWheelRadius6.Enabled = True

                ' Wheel radius for gears 7 and 8 is off.
                lblAnimWheelRadius7.Enabled = False
                lblAnimWheelRadius7Val.Enabled = False
                numAnimWheelRadius7.Enabled = False
                txtAnimWheelRadius7.Enabled = False

                lblAnimWheelRadius8.Enabled = False
                lblAnimWheelRadius8Val.Enabled = False
                numAnimWheelRadius8.Enabled = False
                txtAnimWheelRadius8.Enabled = False

                ' Maximum compression is on for gears 4 to 6.
                lblAnimGearMaxComp4.Enabled = True
                lblAnimGearMaxComp4Val.Enabled = True
                numAnimGearMaxComp4.Enabled = True
                txtAnimGearMaxComp4.Enabled = True

                lblAnimGearMaxComp5.Enabled = True
                lblAnimGearMaxComp5Val.Enabled = True
                numAnimGearMaxComp5.Enabled = True
                txtAnimGearMaxComp5.Enabled = True

                lblAnimGearMaxComp6.Enabled = True
                lblAnimGearMaxComp6Val.Enabled = True
                numAnimGearMaxComp6.Enabled = True
                txtAnimGearMaxComp6.Enabled = True

                ' Maximum compression is off for gears 7 and 8.
                lblAnimGearMaxComp7.Enabled = False
                lblAnimGearMaxComp7Val.Enabled = False
                numAnimGearMaxComp7.Enabled = False
                txtAnimGearMaxComp7.Enabled = False

                lblAnimGearMaxComp8.Enabled = False
                lblAnimGearMaxComp8Val.Enabled = False
                numAnimGearMaxComp8.Enabled = False
                txtAnimGearMaxComp8.Enabled = False

                ' Maximum extension is on for gears 4 to 6.
                lblAnimGearMaxExt4.Enabled = True
                lblAnimGearMaxExt4Val.Enabled = True
                numAnimGearMaxExt4.Enabled = True
                txtAnimGearMaxExt4.Enabled = True

                lblAnimGearMaxExt5.Enabled = True
                lblAnimGearMaxExt5Val.Enabled = True
                numAnimGearMaxExt5.Enabled = True
                txtAnimGearMaxExt5.Enabled = True

                lblAnimGearMaxExt6.Enabled = True
                lblAnimGearMaxExt6Val.Enabled = True
                numAnimGearMaxExt6.Enabled = True
                txtAnimGearMaxExt6.Enabled = True

                ' Maximum extension is off for gears 7 and 8. Across the branch, 9 blocks are on
                ' and 8 are off, counting location and animation blocks together.
                lblAnimGearMaxExt7.Enabled = False
                lblAnimGearMaxExt7Val.Enabled = False
                numAnimGearMaxExt7.Enabled = False
                txtAnimGearMaxExt7.Enabled = False

                lblAnimGearMaxExt8.Enabled = False
                lblAnimGearMaxExt8Val.Enabled = False
                numAnimGearMaxExt8.Enabled = False
                txtAnimGearMaxExt8.Enabled = False
            ' Seven gears: gears 4 to 7 are on, and only gear 8 is off.
            Case 7
                ' A count of 7 lands here. Every gear except 8 is enabled, so the first four
                ' location blocks are True.
                lblGear4Location.Enabled = True
                lblGear4LocationXVal.Enabled = True
                lblGear4LocationYVal.Enabled = True
                lblGear4LocationZVal.Enabled = True
                lblGear4RngVal.Enabled = True
                btnGear4LocChange.Enabled = True
                txtGear4Location.Enabled = True

                lblGear5Location.Enabled = True
                lblGear5LocationXVal.Enabled = True
                lblGear5LocationYVal.Enabled = True
                lblGear5LocationZVal.Enabled = True
                lblGear5RngVal.Enabled = True
                btnGear5LocChange.Enabled = True
                txtGear5Location.Enabled = True

                lblGear6Location.Enabled = True
                lblGear6LocationXVal.Enabled = True
                lblGear6LocationYVal.Enabled = True
                lblGear6LocationZVal.Enabled = True
                lblGear6RngVal.Enabled = True
                btnGear6LocChange.Enabled = True
                txtGear6Location.Enabled = True

                lblGear7Location.Enabled = True
                lblGear7LocationXVal.Enabled = True
                lblGear7LocationYVal.Enabled = True
                lblGear7LocationZVal.Enabled = True
                lblGear7RngVal.Enabled = True
                btnGear7LocChange.Enabled = True
                txtGear7Location.Enabled = True

                ' Gear 8's location block is the only one set to False in this branch. A drop from
                ' 8 to 7 greys just these seven controls and gear 8's three animation blocks.
                lblGear8Location.Enabled = False
                lblGear8LocationXVal.Enabled = False
                lblGear8LocationYVal.Enabled = False
                lblGear8LocationZVal.Enabled = False
                lblGear8RngVal.Enabled = False
                btnGear8LocChange.Enabled = False
                txtGear8Location.Enabled = False

                ' Wheel radius is on for gears 4 to 7.
                lblAnimWheelRadius4.Enabled = True
                lblAnimWheelRadius4Val.Enabled = True
                numAnimWheelRadius4.Enabled = True
                txtAnimWheelRadius4.Enabled = True

                lblAnimWheelRadius5.Enabled = True
                lblAnimWheelRadius5Val.Enabled = True
                numAnimWheelRadius5.Enabled = True
                txtAnimWheelRadius5.Enabled = True

                lblAnimWheelRadius6.Enabled = True
                lblAnimWheelRadius6Val.Enabled = True
                numAnimWheelRadius6.Enabled = True
                txtAnimWheelRadius6.Enabled = True

                lblAnimWheelRadius7.Enabled = True
                lblAnimWheelRadius7Val.Enabled = True
                numAnimWheelRadius7.Enabled = True
                txtAnimWheelRadius7.Enabled = True

                ' Wheel radius is off only for gear 8.
                lblAnimWheelRadius8.Enabled = False
                lblAnimWheelRadius8Val.Enabled = False
                numAnimWheelRadius8.Enabled = False
                txtAnimWheelRadius8.Enabled = False

                ' Maximum compression is on for gears 4 to 7.
                lblAnimGearMaxComp4.Enabled = True
                lblAnimGearMaxComp4Val.Enabled = True
                numAnimGearMaxComp4.Enabled = True
                txtAnimGearMaxComp4.Enabled = True

                lblAnimGearMaxComp5.Enabled = True
                lblAnimGearMaxComp5Val.Enabled = True
                numAnimGearMaxComp5.Enabled = True
                txtAnimGearMaxComp5.Enabled = True

                lblAnimGearMaxComp6.Enabled = True
                lblAnimGearMaxComp6Val.Enabled = True
                numAnimGearMaxComp6.Enabled = True
                txtAnimGearMaxComp6.Enabled = True

                lblAnimGearMaxComp7.Enabled = True
                lblAnimGearMaxComp7Val.Enabled = True
                numAnimGearMaxComp7.Enabled = True
                txtAnimGearMaxComp7.Enabled = True

                ' Maximum compression is off only for gear 8.
                lblAnimGearMaxComp8.Enabled = False
                lblAnimGearMaxComp8Val.Enabled = False
                numAnimGearMaxComp8.Enabled = False
                txtAnimGearMaxComp8.Enabled = False

                ' Maximum extension is on for gears 4 to 7.
                lblAnimGearMaxExt4.Enabled = True
                lblAnimGearMaxExt4Val.Enabled = True
                numAnimGearMaxExt4.Enabled = True
                txtAnimGearMaxExt4.Enabled = True

                lblAnimGearMaxExt5.Enabled = True
                lblAnimGearMaxExt5Val.Enabled = True
                numAnimGearMaxExt5.Enabled = True
                txtAnimGearMaxExt5.Enabled = True

                lblAnimGearMaxExt6.Enabled = True
                lblAnimGearMaxExt6Val.Enabled = True
                numAnimGearMaxExt6.Enabled = True
                txtAnimGearMaxExt6.Enabled = True

                lblAnimGearMaxExt7.Enabled = True
                lblAnimGearMaxExt7Val.Enabled = True
                numAnimGearMaxExt7.Enabled = True
                txtAnimGearMaxExt7.Enabled = True

                ' Maximum extension is off only for gear 8. This is the last False assignment
                ' before Case 8.
                lblAnimGearMaxExt8.Enabled = False
                lblAnimGearMaxExt8Val.Enabled = False
                numAnimGearMaxExt8.Enabled = False
                txtAnimGearMaxExt8.Enabled = False
            ' Eight gears: every block is on.
            Case 8
                ' A count of 8 lands here, and all 95 controls are set to True. Raising the count
                ' from 3 to 8 in one step enables all five gears in this single call.
                lblGear4Location.Enabled = True
                lblGear4LocationXVal.Enabled = True
                lblGear4LocationYVal.Enabled = True
                lblGear4LocationZVal.Enabled = True
                lblGear4RngVal.Enabled = True
                btnGear4LocChange.Enabled = True
                txtGear4Location.Enabled = True

                lblGear5Location.Enabled = True
                lblGear5LocationXVal.Enabled = True
                lblGear5LocationYVal.Enabled = True
                lblGear5LocationZVal.Enabled = True
                lblGear5RngVal.Enabled = True
                btnGear5LocChange.Enabled = True
                txtGear5Location.Enabled = True

                lblGear6Location.Enabled = True
                lblGear6LocationXVal.Enabled = True
                lblGear6LocationYVal.Enabled = True
                lblGear6LocationZVal.Enabled = True
                lblGear6RngVal.Enabled = True
                btnGear6LocChange.Enabled = True
                txtGear6Location.Enabled = True

                lblGear7Location.Enabled = True
                lblGear7LocationXVal.Enabled = True
                lblGear7LocationYVal.Enabled = True
                lblGear7LocationZVal.Enabled = True
                lblGear7RngVal.Enabled = True
                btnGear7LocChange.Enabled = True
                txtGear7Location.Enabled = True

                ' Gear 8's location block is enabled only in this branch.
                lblGear8Location.Enabled = True
                lblGear8LocationXVal.Enabled = True
                lblGear8LocationYVal.Enabled = True
                lblGear8LocationZVal.Enabled = True
                lblGear8RngVal.Enabled = True
                btnGear8LocChange.Enabled = True
                txtGear8Location.Enabled = True

                ' All five wheel radius blocks are enabled here.
                lblAnimWheelRadius4.Enabled = True
                lblAnimWheelRadius4Val.Enabled = True
                numAnimWheelRadius4.Enabled = True
                txtAnimWheelRadius4.Enabled = True

                lblAnimWheelRadius5.Enabled = True
                lblAnimWheelRadius5Val.Enabled = True
                numAnimWheelRadius5.Enabled = True
                txtAnimWheelRadius5.Enabled = True

                lblAnimWheelRadius6.Enabled = True
                lblAnimWheelRadius6Val.Enabled = True
                numAnimWheelRadius6.Enabled = True
                txtAnimWheelRadius6.Enabled = True

                lblAnimWheelRadius7.Enabled = True
                lblAnimWheelRadius7Val.Enabled = True
                numAnimWheelRadius7.Enabled = True
                txtAnimWheelRadius7.Enabled = True

                ' Gear 8's wheel radius block is enabled. Like the other gear 8 blocks, this
                ' happens only in this branch.
                lblAnimWheelRadius8.Enabled = True
                lblAnimWheelRadius8Val.Enabled = True
                numAnimWheelRadius8.Enabled = True
                txtAnimWheelRadius8.Enabled = True

                ' All five maximum compression blocks are enabled here.
                lblAnimGearMaxComp4.Enabled = True
                lblAnimGearMaxComp4Val.Enabled = True
                numAnimGearMaxComp4.Enabled = True
                txtAnimGearMaxComp4.Enabled = True

                lblAnimGearMaxComp5.Enabled = True
                lblAnimGearMaxComp5Val.Enabled = True
                numAnimGearMaxComp5.Enabled = True
                txtAnimGearMaxComp5.Enabled = True

                lblAnimGearMaxComp6.Enabled = True
                lblAnimGearMaxComp6Val.Enabled = True
                numAnimGearMaxComp6.Enabled = True
                txtAnimGearMaxComp6.Enabled = True

                lblAnimGearMaxComp7.Enabled = True
                lblAnimGearMaxComp7Val.Enabled = True
                numAnimGearMaxComp7.Enabled = True
                txtAnimGearMaxComp7.Enabled = True

                ' Gear 8's maximum compression block is enabled.
                lblAnimGearMaxComp8.Enabled = True
                lblAnimGearMaxComp8Val.Enabled = True
                numAnimGearMaxComp8.Enabled = True
                txtAnimGearMaxComp8.Enabled = True

                ' All five maximum extension blocks are enabled here.
                lblAnimGearMaxExt4.Enabled = True
                lblAnimGearMaxExt4Val.Enabled = True
                numAnimGearMaxExt4.Enabled = True
                txtAnimGearMaxExt4.Enabled = True

                lblAnimGearMaxExt5.Enabled = True
                lblAnimGearMaxExt5Val.Enabled = True
                numAnimGearMaxExt5.Enabled = True
                txtAnimGearMaxExt5.Enabled = True

                lblAnimGearMaxExt6.Enabled = True
                lblAnimGearMaxExt6Val.Enabled = True
                numAnimGearMaxExt6.Enabled = True
                txtAnimGearMaxExt6.Enabled = True

                lblAnimGearMaxExt7.Enabled = True
                lblAnimGearMaxExt7Val.Enabled = True
                numAnimGearMaxExt7.Enabled = True
                txtAnimGearMaxExt7.Enabled = True

                ' Gear 8's maximum extension block is the last assignment in the method. Any fresh
                ' control added for gear 8 must also be set False in Cases 3 to 7, or it will stay
                ' enabled after the count is lowered.
                lblAnimGearMaxExt8.Enabled = True
                lblAnimGearMaxExt8Val.Enabled = True
                numAnimGearMaxExt8.Enabled = True
                txtAnimGearMaxExt8.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Catapult distance and compression percentage apply only to carrier aircraft, so their label,
    ''' value, number and text controls follow the check box. Only Enabled changes here. Whatever
    ''' values the controls hold are kept when the box is cleared, and they become editable again
    ''' when it is ticked. Because this runs only when Checked changes, the controls keep their
    ''' starting Enabled state until the box is first toggled.
    ''' </summary>
    Private Sub chbCarrierBased_CheckedChanged(sender As Object, e As EventArgs) Handles chbCarrierBased.CheckedChanged
        ' Checked is True whenever CheckState is anything other than Unchecked. A check box left
        ' in the Indeterminate state therefore takes this branch and enables the carrier controls.
        If chbCarrierBased.Checked Then
            ' The four catapult distance controls are enabled together, using the same label,
            ' value label, num and txt pattern as the gear animation blocks.
            lblCATAPULTDist.Enabled = True
            lblCATAPULTDistVal.Enabled = True
            numCATAPULTDist.Enabled = True
            txtCATAPULTDist.Enabled = True
            ' The four compression percentage controls are enabled with the catapult group, so the
            ' two carrier settings can never be in different states after a toggle.
            lblCOMPRESSIONPerc.Enabled = True
            lblCOMPRESSIONPercVal.Enabled = True
            numCOMPRESSIONPerc.Enabled = True
            txtCOMPRESSIONPerc.Enabled = True
        Else
            ' Unchecked is the only state that reaches this branch. The controls are greyed, but
            ' their Value and Text are left as they were.
            lblCATAPULTDist.Enabled = False
            lblCATAPULTDistVal.Enabled = False
            numCATAPULTDist.Enabled = False
            txtCATAPULTDist.Enabled = False
            ' The compression percentage group is disabled alongside catapult distance, so the two
            ' sets of eight assignments stay symmetric with the True branch.
            lblCOMPRESSIONPerc.Enabled = False
            lblCOMPRESSIONPercVal.Enabled = False
            numCOMPRESSIONPerc.Enabled = False
            txtCOMPRESSIONPerc.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The slider holds the gear drag as a whole number of ten-thousandths, and the label shows it
    ''' as a decimal.
    ''' </summary>
    Private Sub trbGearDrag_ValueChanged(sender As Object, e As EventArgs) Handles trbGearDrag.ValueChanged
        ' "/" is floating-point division, so nothing is truncated: 1234 becomes 0.1234 and shows
        ' as "0.123", and 0 shows as "0.000". Three decimals round away the slider's last digit.
        ' The "." in the format is the current culture's decimal separator, so a comma may appear
        ' instead.
        lblLgDragVal.Text = Format((trbGearDrag.Value / 10000), "#0.000")
    End Sub
#End Region

#Region "Metodos Genericos"

#End Region

#End Region

End Class
