const test = require('node:test');
const assert = require('node:assert');
const vm = require('node:vm');

test('Next moves both dates a day on over the year end', () => {
  const on = {};
  const listen = (name) => (type, handler) => { on[name + type] = handler; };
  const page = { btnNextDate: { addEventListener: listen('next') }, txtSelectedDate: { value: '31/12/2026' }, btnShowDate: {} };
  vm.runInNewContext(require('node:fs').readFileSync(__dirname + '/../src/Lib/Js/Theatre.js', 'utf8'),
    { window: { addEventListener: listen('window') }, document: { getElementById: (id) => page[id] } });
  on.windowload();
  on.nextclick();
  on.nextclick();
  assert.equal(page.txtSelectedDate.value, '02/01/2027');
  assert.equal(page.btnShowDate.value, '02 Jan 2027');
});
