/* Stand-in for the client side of the outside UI library Telerik.Web.UI: the calls that the
   page's script makes ($find(id).ajaxRequest) and that the page's handlers receive
   (sender, args with get_item() and set_cancel()). */
var TelerikStandIn = {
    components: {},
    ajaxManager: function (id, postBack) {
        this.components[id] = { ajaxRequest: postBack };
    },
    clientEventArgs: function (text, value) {
        var item = { get_text: function () { return text; }, get_value: function () { return value; } };
        var args = { cancel: false };
        args.get_item = function () { return item; };
        args.set_cancel = function (cancel) { args.cancel = cancel; };
        return args;
    },
    menuItemClicking: function (link) {
        var handler = link.getAttribute('data-clicking');
        var args = this.clientEventArgs(link.getAttribute('data-text'), link.getAttribute('data-value'));
        if (handler) window[handler](link, args);
        if (args.cancel) return false;
        var group = link.nextElementSibling, image = link.getElementsByTagName('img')[0];
        if (group) {
            var open = group.style.display == 'none';
            group.style.display = open ? 'block' : 'none';
            if (image && link.getAttribute('data-expanded')) image.src = link.getAttribute(open ? 'data-expanded' : 'data-image');
        }
        if (link.getAttribute('data-postback')) __doPostBack(link.getAttribute('data-menu'), link.getAttribute('data-path'));
        return false;
    },
    comboIndexChanging: function (select, handler, postBack) {
        var option = select.options[select.selectedIndex];
        var args = this.clientEventArgs(option.text, option.getAttribute('data-value'));
        if (handler) window[handler](select, args);
        if (args.cancel) {
            select.selectedIndex = +select.getAttribute('data-index');
            return;
        }
        select.setAttribute('data-index', select.selectedIndex);
        if (postBack) postBack();
    }
};
window.$find = window.$find || function (id) { return TelerikStandIn.components[id] || null; };
