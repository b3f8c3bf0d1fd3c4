// Stand-in for the client-side window of the commercial Telerik.Web.UI control library, which no
// package registry serves: radopen(url) shows the page in an iframe whose element carries a
// radWindow object, and radWindow.close(argument) hides that window again.
function radopen(url) {
    var frame = document.getElementById('RadWindow');
    if (!frame) {
        frame = document.createElement('iframe');
        frame.id = 'RadWindow';
        frame.style.cssText = 'position: fixed; top: 40px; left: 40px; width: 740px; height: 440px; border: 1px solid #888; background: #fff;';
        frame.radWindow = { close: function (argument) { frame.style.display = 'none'; } };
        document.body.appendChild(frame);
    }
    frame.src = url;
    frame.style.display = '';
    return frame.radWindow;
}
