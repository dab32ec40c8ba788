// Next date: moves txtSelectedDate (dd/MM/yyyy) and btnShowDate (dd MMM yyyy) a day on.
window.addEventListener('load', function () {
    document.getElementById('btnNextDate').addEventListener('click', function () {
        var field = document.getElementById('txtSelectedDate'), parts = field.value.split('/');
        var date = new Date(parts[2], parts[1] - 1, +parts[0] + 1);
        var text = date.toDateString().split(' '); // Www Mmm dd yyyy
        field.value = text[2] + '/' + ('0' + (date.getMonth() + 1)).slice(-2) + '/' + text[3];
        document.getElementById('btnShowDate').value = text[2] + ' ' + text[1] + ' ' + text[3];
    });
});
