/*
 * Declares the keys for the layout's localized strings. Members have no explicit values, so C#
 * numbers them one by one from zero in declaration order: CustomizationParentName is 0,
 * DefaultItemText is 1 and FreeSizingMenuItem is 41.
 */
namespace DevExpress.XtraLayout.Localization
{
    /// <summary>
    /// Adding, removing or reordering a member shifts the integer value of every member after it,
    /// so new keys appended at the end keep all existing values.
    /// </summary>
    public enum LayoutStringId
    {
        CustomizationParentName,
        DefaultItemText,
        DefaultActionText,
        DefaultEmptyText,
        LayoutItemDescription,
        LayoutGroupDescription,
        TabbedGroupDescription,
        LayoutControlDescription,
        CustomizationFormTitle,
        HiddenItemsPageTitle,
        TreeViewPageTitle,
        RenameSelected,
        HideItemMenutext,
        LockItemSizeMenuText,
        UnLockItemSizeMenuText,
        GroupItemsMenuText,
        UnGroupItemsMenuText,
        CreateTabbedGroupMenuText,
        AddTabMenuText,
        UnGroupTabbedGroupMenuText,
        TreeViewRootNodeName,
        ShowCustomizationFormMenuText,
        HideCustomizationFormMenuText,
        EmptySpaceItemDefaultText,
        ControlGroupDefaultText,
        EmptyRootGroupText,
        EmptyTabbedGroupText,
        ResetLayoutMenuText,
        RenameMenuText,
        TextPositionMenuText,
        TextPositionLeftMenuText,
        TextPositionRightMenuText,
        TextPositionTopMenuText,
        TextPositionBottomMenuText,
        ShowTextMenuItem,
        HideTextMenuItem,
        LockSizeMenuItem,
        LockWidthMenuItem,
        LockHeightMenuItem,
        LockMenuGroup,
        ResetConstraintsToDefaultsMenuItem,
        FreeSizingMenuItem
    }
}
