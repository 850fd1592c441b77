// Theme 'walden' for ECharts: a plain palette.
echarts.registerTheme('walden', {color: ['#3fb1e3', '#6be6c1', '#626c91', '#a0a7e6', '#c4ebad', '#96dee8']});
