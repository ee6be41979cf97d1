/* Stand-in for Telerik.Web.UI's client side (a commercial control library that no registry serves):
   calls the page's client event handlers with the few members of the sender and args that they use. */
var TelerikStub = {
    call: function (handler, sender, args) {
        if (handler && typeof window[handler] == 'function') window[handler](sender, args);
    },
    cancelArgs: function (item) {
        var cancel = false;
        return { get_item: function () { return item; }, set_cancel: function (value) { cancel = value; }, get_cancel: function () { return cancel; } };
    },
    comboChanging: function (select, handler) {
        var option = select.options[select.selectedIndex];
        var args = TelerikStub.cancelArgs({
            get_value: function () { return option.value; },
            get_text: function () { return option.text; },
            get_index: function () { return option.index; }
        });
        TelerikStub.call(handler, select, args);
        if (args.get_cancel()) select.selectedIndex = select.getAttribute('data-index');
        else select.setAttribute('data-index', select.selectedIndex);
        return !args.get_cancel();
    },
    autoCompleteLoaded: function (inputId, handler) {
        var input = document.getElementById(inputId);
        TelerikStub.call(handler, { get_inputElement: function () { return input; } });
    },
    gridLoaded: function (id, rowCreated, rowSelected, rowDeselected) {
        var grid = document.getElementById(id);
        var rows = grid.getElementsByTagName('tbody')[0].rows;
        for (var i = 0; i < rows.length; i++) (function (row) {
            var box = row.querySelector('input.rgSelect');
            var args = {
                getDataKeyValue: function (name) { return row.getAttribute('data-' + name); },
                get_gridDataItem: function () {
                    return { set_selected: function (value) { if (box && box.checked != value) { box.checked = value; box.onclick(); } } };
                }
            };
            if (box) box.onclick = function () { TelerikStub.call(box.checked ? rowSelected : rowDeselected, grid, args); };
            TelerikStub.call(rowCreated, grid, args);
        })(rows[i]);
    },
    menuItemClicking: function (link, handler, postBack) {
        var args = TelerikStub.cancelArgs({
            get_text: function () { return link.getAttribute('data-text'); },
            get_value: function () { return link.getAttribute('data-value'); }
        });
        TelerikStub.call(handler, link, args);
        if (args.get_cancel()) return false;
        var group = link.nextSibling;
        if (group) group.style.display = group.style.display == 'none' ? 'block' : 'none';
        else postBack();
        return false;
    }
};
