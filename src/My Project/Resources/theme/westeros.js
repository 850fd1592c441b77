// Theme 'westeros' for ECharts: a plain palette.
echarts.registerTheme('westeros', {color: ['#516b91', '#59c4e6', '#edafda', '#93b7e3', '#a5e7f0', '#cbb0e3']});
